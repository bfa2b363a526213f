Partial Class FrmResoconti
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'EtiImpRiduzioni02
        '
        Me.EtiImpRiduzioni02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiSuRiduzioni09
        '
        Me.EtiSuRiduzioni09.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiSuRiduzioni09.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSuRiduzioni09.ForeColor = System.Drawing.Color.Black
        Me.EtiSuRiduzioni09.Location = New System.Drawing.Point(224, 165)
        Me.EtiSuRiduzioni09.Name = "EtiSuRiduzioni09"
        Me.EtiSuRiduzioni09.Size = New System.Drawing.Size(35, 18)
        Me.EtiSuRiduzioni09.TabIndex = 43
        Me.EtiSuRiduzioni09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiSuRiduzioni10
        '
        Me.EtiSuRiduzioni10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiSuRiduzioni10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSuRiduzioni10.ForeColor = System.Drawing.Color.Black
        Me.EtiSuRiduzioni10.Location = New System.Drawing.Point(224, 183)
        Me.EtiSuRiduzioni10.Name = "EtiSuRiduzioni10"
        Me.EtiSuRiduzioni10.Size = New System.Drawing.Size(35, 18)
        Me.EtiSuRiduzioni10.TabIndex = 48
        Me.EtiSuRiduzioni10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiSuRiduzioni07
        '
        Me.EtiSuRiduzioni07.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiSuRiduzioni07.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSuRiduzioni07.ForeColor = System.Drawing.Color.Black
        Me.EtiSuRiduzioni07.Location = New System.Drawing.Point(224, 129)
        Me.EtiSuRiduzioni07.Name = "EtiSuRiduzioni07"
        Me.EtiSuRiduzioni07.Size = New System.Drawing.Size(35, 18)
        Me.EtiSuRiduzioni07.TabIndex = 33
        Me.EtiSuRiduzioni07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiSuRiduzioni08
        '
        Me.EtiSuRiduzioni08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiSuRiduzioni08.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSuRiduzioni08.ForeColor = System.Drawing.Color.Black
        Me.EtiSuRiduzioni08.Location = New System.Drawing.Point(224, 147)
        Me.EtiSuRiduzioni08.Name = "EtiSuRiduzioni08"
        Me.EtiSuRiduzioni08.Size = New System.Drawing.Size(35, 18)
        Me.EtiSuRiduzioni08.TabIndex = 38
        Me.EtiSuRiduzioni08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiSuRiduzioni05
        '
        Me.EtiSuRiduzioni05.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiSuRiduzioni05.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSuRiduzioni05.ForeColor = System.Drawing.Color.Black
        Me.EtiSuRiduzioni05.Location = New System.Drawing.Point(224, 93)
        Me.EtiSuRiduzioni05.Name = "EtiSuRiduzioni05"
        Me.EtiSuRiduzioni05.Size = New System.Drawing.Size(35, 18)
        Me.EtiSuRiduzioni05.TabIndex = 23
        Me.EtiSuRiduzioni05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiSuRiduzioni06
        '
        Me.EtiSuRiduzioni06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiSuRiduzioni06.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSuRiduzioni06.ForeColor = System.Drawing.Color.Black
        Me.EtiSuRiduzioni06.Location = New System.Drawing.Point(224, 111)
        Me.EtiSuRiduzioni06.Name = "EtiSuRiduzioni06"
        Me.EtiSuRiduzioni06.Size = New System.Drawing.Size(35, 18)
        Me.EtiSuRiduzioni06.TabIndex = 28
        Me.EtiSuRiduzioni06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiSuRiduzioni03
        '
        Me.EtiSuRiduzioni03.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiSuRiduzioni03.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSuRiduzioni03.ForeColor = System.Drawing.Color.Black
        Me.EtiSuRiduzioni03.Location = New System.Drawing.Point(224, 57)
        Me.EtiSuRiduzioni03.Name = "EtiSuRiduzioni03"
        Me.EtiSuRiduzioni03.Size = New System.Drawing.Size(35, 18)
        Me.EtiSuRiduzioni03.TabIndex = 13
        Me.EtiSuRiduzioni03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiSuRiduzioni04
        '
        Me.EtiSuRiduzioni04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiSuRiduzioni04.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSuRiduzioni04.ForeColor = System.Drawing.Color.Black
        Me.EtiSuRiduzioni04.Location = New System.Drawing.Point(224, 75)
        Me.EtiSuRiduzioni04.Name = "EtiSuRiduzioni04"
        Me.EtiSuRiduzioni04.Size = New System.Drawing.Size(35, 18)
        Me.EtiSuRiduzioni04.TabIndex = 18
        Me.EtiSuRiduzioni04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiSuRiduzioni01
        '
        Me.EtiSuRiduzioni01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiSuRiduzioni01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSuRiduzioni01.ForeColor = System.Drawing.Color.Black
        Me.EtiSuRiduzioni01.Location = New System.Drawing.Point(224, 21)
        Me.EtiSuRiduzioni01.Name = "EtiSuRiduzioni01"
        Me.EtiSuRiduzioni01.Size = New System.Drawing.Size(35, 18)
        Me.EtiSuRiduzioni01.TabIndex = 3
        Me.EtiSuRiduzioni01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiSuRiduzioni02
        '
        Me.EtiSuRiduzioni02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiSuRiduzioni02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSuRiduzioni02.ForeColor = System.Drawing.Color.Black
        Me.EtiSuRiduzioni02.Location = New System.Drawing.Point(224, 39)
        Me.EtiSuRiduzioni02.Name = "EtiSuRiduzioni02"
        Me.EtiSuRiduzioni02.Size = New System.Drawing.Size(35, 18)
        Me.EtiSuRiduzioni02.TabIndex = 8
        Me.EtiSuRiduzioni02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(195, 165)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(27, 18)
        Me.Label44.TabIndex = 42
        Me.Label44.Text = "Su"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(195, 183)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(27, 18)
        Me.Label45.TabIndex = 47
        Me.Label45.Text = "Su"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(195, 129)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(27, 18)
        Me.Label46.TabIndex = 32
        Me.Label46.Text = "Su"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(195, 147)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(27, 18)
        Me.Label47.TabIndex = 37
        Me.Label47.Text = "Su"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(195, 93)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(27, 18)
        Me.Label48.TabIndex = 22
        Me.Label48.Text = "Su"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(195, 111)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(27, 18)
        Me.Label49.TabIndex = 27
        Me.Label49.Text = "Su"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(195, 57)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(27, 18)
        Me.Label50.TabIndex = 12
        Me.Label50.Text = "Su"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(195, 75)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(27, 18)
        Me.Label51.TabIndex = 17
        Me.Label51.Text = "Su"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(195, 21)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(27, 18)
        Me.Label52.TabIndex = 2
        Me.Label52.Text = "Su"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(195, 39)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(27, 18)
        Me.Label53.TabIndex = 7
        Me.Label53.Text = "Su"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiDiRiduzioni09
        '
        Me.EtiDiRiduzioni09.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDiRiduzioni09.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiRiduzioni09.ForeColor = System.Drawing.Color.Black
        Me.EtiDiRiduzioni09.Location = New System.Drawing.Point(157, 165)
        Me.EtiDiRiduzioni09.Name = "EtiDiRiduzioni09"
        Me.EtiDiRiduzioni09.Size = New System.Drawing.Size(35, 18)
        Me.EtiDiRiduzioni09.TabIndex = 41
        Me.EtiDiRiduzioni09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDiRiduzioni10
        '
        Me.EtiDiRiduzioni10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDiRiduzioni10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiRiduzioni10.ForeColor = System.Drawing.Color.Black
        Me.EtiDiRiduzioni10.Location = New System.Drawing.Point(157, 183)
        Me.EtiDiRiduzioni10.Name = "EtiDiRiduzioni10"
        Me.EtiDiRiduzioni10.Size = New System.Drawing.Size(35, 18)
        Me.EtiDiRiduzioni10.TabIndex = 46
        Me.EtiDiRiduzioni10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDiRiduzioni07
        '
        Me.EtiDiRiduzioni07.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDiRiduzioni07.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiRiduzioni07.ForeColor = System.Drawing.Color.Black
        Me.EtiDiRiduzioni07.Location = New System.Drawing.Point(157, 129)
        Me.EtiDiRiduzioni07.Name = "EtiDiRiduzioni07"
        Me.EtiDiRiduzioni07.Size = New System.Drawing.Size(35, 18)
        Me.EtiDiRiduzioni07.TabIndex = 31
        Me.EtiDiRiduzioni07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDiRiduzioni08
        '
        Me.EtiDiRiduzioni08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDiRiduzioni08.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiRiduzioni08.ForeColor = System.Drawing.Color.Black
        Me.EtiDiRiduzioni08.Location = New System.Drawing.Point(157, 147)
        Me.EtiDiRiduzioni08.Name = "EtiDiRiduzioni08"
        Me.EtiDiRiduzioni08.Size = New System.Drawing.Size(35, 18)
        Me.EtiDiRiduzioni08.TabIndex = 36
        Me.EtiDiRiduzioni08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDiRiduzioni05
        '
        Me.EtiDiRiduzioni05.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDiRiduzioni05.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiRiduzioni05.ForeColor = System.Drawing.Color.Black
        Me.EtiDiRiduzioni05.Location = New System.Drawing.Point(157, 93)
        Me.EtiDiRiduzioni05.Name = "EtiDiRiduzioni05"
        Me.EtiDiRiduzioni05.Size = New System.Drawing.Size(35, 18)
        Me.EtiDiRiduzioni05.TabIndex = 21
        Me.EtiDiRiduzioni05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDiRiduzioni06
        '
        Me.EtiDiRiduzioni06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDiRiduzioni06.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiRiduzioni06.ForeColor = System.Drawing.Color.Black
        Me.EtiDiRiduzioni06.Location = New System.Drawing.Point(157, 111)
        Me.EtiDiRiduzioni06.Name = "EtiDiRiduzioni06"
        Me.EtiDiRiduzioni06.Size = New System.Drawing.Size(35, 18)
        Me.EtiDiRiduzioni06.TabIndex = 26
        Me.EtiDiRiduzioni06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDiRiduzioni03
        '
        Me.EtiDiRiduzioni03.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDiRiduzioni03.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiRiduzioni03.ForeColor = System.Drawing.Color.Black
        Me.EtiDiRiduzioni03.Location = New System.Drawing.Point(157, 57)
        Me.EtiDiRiduzioni03.Name = "EtiDiRiduzioni03"
        Me.EtiDiRiduzioni03.Size = New System.Drawing.Size(35, 18)
        Me.EtiDiRiduzioni03.TabIndex = 11
        Me.EtiDiRiduzioni03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDiRiduzioni04
        '
        Me.EtiDiRiduzioni04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDiRiduzioni04.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiRiduzioni04.ForeColor = System.Drawing.Color.Black
        Me.EtiDiRiduzioni04.Location = New System.Drawing.Point(157, 75)
        Me.EtiDiRiduzioni04.Name = "EtiDiRiduzioni04"
        Me.EtiDiRiduzioni04.Size = New System.Drawing.Size(35, 18)
        Me.EtiDiRiduzioni04.TabIndex = 16
        Me.EtiDiRiduzioni04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDiRiduzioni01
        '
        Me.EtiDiRiduzioni01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDiRiduzioni01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiRiduzioni01.ForeColor = System.Drawing.Color.Black
        Me.EtiDiRiduzioni01.Location = New System.Drawing.Point(157, 21)
        Me.EtiDiRiduzioni01.Name = "EtiDiRiduzioni01"
        Me.EtiDiRiduzioni01.Size = New System.Drawing.Size(35, 18)
        Me.EtiDiRiduzioni01.TabIndex = 1
        Me.EtiDiRiduzioni01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDiRiduzioni02
        '
        Me.EtiDiRiduzioni02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDiRiduzioni02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiRiduzioni02.ForeColor = System.Drawing.Color.Black
        Me.EtiDiRiduzioni02.Location = New System.Drawing.Point(157, 39)
        Me.EtiDiRiduzioni02.Name = "EtiDiRiduzioni02"
        Me.EtiDiRiduzioni02.Size = New System.Drawing.Size(35, 18)
        Me.EtiDiRiduzioni02.TabIndex = 6
        Me.EtiDiRiduzioni02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiTipoRiduzioni09
        '
        Me.EtiTipoRiduzioni09.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTipoRiduzioni09.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoRiduzioni09.ForeColor = System.Drawing.Color.Black
        Me.EtiTipoRiduzioni09.Location = New System.Drawing.Point(6, 165)
        Me.EtiTipoRiduzioni09.Name = "EtiTipoRiduzioni09"
        Me.EtiTipoRiduzioni09.Size = New System.Drawing.Size(148, 18)
        Me.EtiTipoRiduzioni09.TabIndex = 40
        Me.EtiTipoRiduzioni09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiRitTredicesima
        '
        Me.EtiRitTredicesima.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiRitTredicesima.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiRitTredicesima.ForeColor = System.Drawing.Color.Black
        Me.EtiRitTredicesima.Location = New System.Drawing.Point(6, 183)
        Me.EtiRitTredicesima.Name = "EtiRitTredicesima"
        Me.EtiRitTredicesima.Size = New System.Drawing.Size(148, 18)
        Me.EtiRitTredicesima.TabIndex = 45
        Me.EtiRitTredicesima.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoRiduzioni07
        '
        Me.EtiTipoRiduzioni07.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTipoRiduzioni07.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoRiduzioni07.ForeColor = System.Drawing.Color.Black
        Me.EtiTipoRiduzioni07.Location = New System.Drawing.Point(6, 129)
        Me.EtiTipoRiduzioni07.Name = "EtiTipoRiduzioni07"
        Me.EtiTipoRiduzioni07.Size = New System.Drawing.Size(148, 18)
        Me.EtiTipoRiduzioni07.TabIndex = 30
        Me.EtiTipoRiduzioni07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoRiduzioni08
        '
        Me.EtiTipoRiduzioni08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTipoRiduzioni08.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoRiduzioni08.ForeColor = System.Drawing.Color.Black
        Me.EtiTipoRiduzioni08.Location = New System.Drawing.Point(6, 147)
        Me.EtiTipoRiduzioni08.Name = "EtiTipoRiduzioni08"
        Me.EtiTipoRiduzioni08.Size = New System.Drawing.Size(148, 18)
        Me.EtiTipoRiduzioni08.TabIndex = 35
        Me.EtiTipoRiduzioni08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoRiduzioni05
        '
        Me.EtiTipoRiduzioni05.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTipoRiduzioni05.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoRiduzioni05.ForeColor = System.Drawing.Color.Black
        Me.EtiTipoRiduzioni05.Location = New System.Drawing.Point(6, 93)
        Me.EtiTipoRiduzioni05.Name = "EtiTipoRiduzioni05"
        Me.EtiTipoRiduzioni05.Size = New System.Drawing.Size(148, 18)
        Me.EtiTipoRiduzioni05.TabIndex = 20
        Me.EtiTipoRiduzioni05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoRiduzioni06
        '
        Me.EtiTipoRiduzioni06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTipoRiduzioni06.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoRiduzioni06.ForeColor = System.Drawing.Color.Black
        Me.EtiTipoRiduzioni06.Location = New System.Drawing.Point(6, 111)
        Me.EtiTipoRiduzioni06.Name = "EtiTipoRiduzioni06"
        Me.EtiTipoRiduzioni06.Size = New System.Drawing.Size(148, 18)
        Me.EtiTipoRiduzioni06.TabIndex = 25
        Me.EtiTipoRiduzioni06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoRiduzioni03
        '
        Me.EtiTipoRiduzioni03.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTipoRiduzioni03.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoRiduzioni03.ForeColor = System.Drawing.Color.Black
        Me.EtiTipoRiduzioni03.Location = New System.Drawing.Point(6, 57)
        Me.EtiTipoRiduzioni03.Name = "EtiTipoRiduzioni03"
        Me.EtiTipoRiduzioni03.Size = New System.Drawing.Size(148, 18)
        Me.EtiTipoRiduzioni03.TabIndex = 10
        Me.EtiTipoRiduzioni03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoRiduzioni04
        '
        Me.EtiTipoRiduzioni04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTipoRiduzioni04.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoRiduzioni04.ForeColor = System.Drawing.Color.Black
        Me.EtiTipoRiduzioni04.Location = New System.Drawing.Point(6, 75)
        Me.EtiTipoRiduzioni04.Name = "EtiTipoRiduzioni04"
        Me.EtiTipoRiduzioni04.Size = New System.Drawing.Size(148, 18)
        Me.EtiTipoRiduzioni04.TabIndex = 15
        Me.EtiTipoRiduzioni04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoRiduzioni01
        '
        Me.EtiTipoRiduzioni01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTipoRiduzioni01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoRiduzioni01.ForeColor = System.Drawing.Color.Black
        Me.EtiTipoRiduzioni01.Location = New System.Drawing.Point(6, 21)
        Me.EtiTipoRiduzioni01.Name = "EtiTipoRiduzioni01"
        Me.EtiTipoRiduzioni01.Size = New System.Drawing.Size(148, 18)
        Me.EtiTipoRiduzioni01.TabIndex = 0
        Me.EtiTipoRiduzioni01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoRiduzioni02
        '
        Me.EtiTipoRiduzioni02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTipoRiduzioni02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoRiduzioni02.ForeColor = System.Drawing.Color.Black
        Me.EtiTipoRiduzioni02.Location = New System.Drawing.Point(6, 39)
        Me.EtiTipoRiduzioni02.Name = "EtiTipoRiduzioni02"
        Me.EtiTipoRiduzioni02.Size = New System.Drawing.Size(148, 18)
        Me.EtiTipoRiduzioni02.TabIndex = 5
        Me.EtiTipoRiduzioni02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Fuchsia
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Yellow
        Me.Label43.Location = New System.Drawing.Point(4, 205)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(148, 20)
        Me.Label43.TabIndex = 50
        Me.Label43.Text = "Totale"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.EtiTotaleImpStipendio)
        Me.GroupBox1.Controls.Add(Me.Imp07)
        Me.GroupBox1.Controls.Add(Me.EtiStipImpTredicesima)
        Me.GroupBox1.Controls.Add(Me.EtiAdpersonam)
        Me.GroupBox1.Controls.Add(Me.Imp06)
        Me.GroupBox1.Controls.Add(Me.EtiAumentoContratto)
        Me.GroupBox1.Controls.Add(Me.EtiOreAggiuntive)
        Me.GroupBox1.Controls.Add(Me.EtiRetribuzioneProfessionale)
        Me.GroupBox1.Controls.Add(Me.EtiVacanzaContratto)
        Me.GroupBox1.Controls.Add(Me.EtiStipendioBase)
        Me.GroupBox1.Controls.Add(Me.EtiContingenzaBase)
        Me.GroupBox1.Controls.Add(Me.EtiImp07)
        Me.GroupBox1.Controls.Add(Me.EtiImp08)
        Me.GroupBox1.Controls.Add(Me.EtiImp05)
        Me.GroupBox1.Controls.Add(Me.EtiImp06)
        Me.GroupBox1.Controls.Add(Me.EtiImp03)
        Me.GroupBox1.Controls.Add(Me.Eti001)
        Me.GroupBox1.Controls.Add(Me.Label03)
        Me.GroupBox1.Controls.Add(Me.EtiImp02)
        Me.GroupBox1.Controls.Add(Me.Label01)
        Me.GroupBox1.Controls.Add(Me.Label02)
        Me.GroupBox1.Controls.Add(Me.Label04)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(3, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(206, 243)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Importi"
        '
        'EtiTotaleImpStipendio
        '
        Me.EtiTotaleImpStipendio.BackColor = System.Drawing.Color.Fuchsia
        Me.EtiTotaleImpStipendio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTotaleImpStipendio.ForeColor = System.Drawing.Color.Yellow
        Me.EtiTotaleImpStipendio.Location = New System.Drawing.Point(133, 205)
        Me.EtiTotaleImpStipendio.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiTotaleImpStipendio.Name = "EtiTotaleImpStipendio"
        Me.EtiTotaleImpStipendio.Size = New System.Drawing.Size(70, 20)
        Me.EtiTotaleImpStipendio.TabIndex = 21
        Me.EtiTotaleImpStipendio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Imp07
        '
        Me.Imp07.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Imp07.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Imp07.ForeColor = System.Drawing.Color.Black
        Me.Imp07.Location = New System.Drawing.Point(133, 165)
        Me.Imp07.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.Imp07.Name = "Imp07"
        Me.Imp07.Size = New System.Drawing.Size(70, 18)
        Me.Imp07.TabIndex = 19
        Me.Imp07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipImpTredicesima
        '
        Me.EtiStipImpTredicesima.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiStipImpTredicesima.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipImpTredicesima.ForeColor = System.Drawing.Color.Black
        Me.EtiStipImpTredicesima.Location = New System.Drawing.Point(133, 183)
        Me.EtiStipImpTredicesima.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiStipImpTredicesima.Name = "EtiStipImpTredicesima"
        Me.EtiStipImpTredicesima.Size = New System.Drawing.Size(70, 18)
        Me.EtiStipImpTredicesima.TabIndex = 20
        Me.EtiStipImpTredicesima.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiAdpersonam
        '
        Me.EtiAdpersonam.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAdpersonam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAdpersonam.ForeColor = System.Drawing.Color.Black
        Me.EtiAdpersonam.Location = New System.Drawing.Point(133, 129)
        Me.EtiAdpersonam.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiAdpersonam.Name = "EtiAdpersonam"
        Me.EtiAdpersonam.Size = New System.Drawing.Size(70, 18)
        Me.EtiAdpersonam.TabIndex = 17
        Me.EtiAdpersonam.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Imp06
        '
        Me.Imp06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Imp06.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Imp06.ForeColor = System.Drawing.Color.Black
        Me.Imp06.Location = New System.Drawing.Point(133, 147)
        Me.Imp06.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.Imp06.Name = "Imp06"
        Me.Imp06.Size = New System.Drawing.Size(70, 18)
        Me.Imp06.TabIndex = 18
        Me.Imp06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiAumentoContratto
        '
        Me.EtiAumentoContratto.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAumentoContratto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAumentoContratto.ForeColor = System.Drawing.Color.Black
        Me.EtiAumentoContratto.Location = New System.Drawing.Point(133, 93)
        Me.EtiAumentoContratto.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiAumentoContratto.Name = "EtiAumentoContratto"
        Me.EtiAumentoContratto.Size = New System.Drawing.Size(70, 18)
        Me.EtiAumentoContratto.TabIndex = 15
        Me.EtiAumentoContratto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiOreAggiuntive
        '
        Me.EtiOreAggiuntive.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiOreAggiuntive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiOreAggiuntive.ForeColor = System.Drawing.Color.Black
        Me.EtiOreAggiuntive.Location = New System.Drawing.Point(133, 111)
        Me.EtiOreAggiuntive.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiOreAggiuntive.Name = "EtiOreAggiuntive"
        Me.EtiOreAggiuntive.Size = New System.Drawing.Size(70, 18)
        Me.EtiOreAggiuntive.TabIndex = 16
        Me.EtiOreAggiuntive.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiRetribuzioneProfessionale
        '
        Me.EtiRetribuzioneProfessionale.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiRetribuzioneProfessionale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiRetribuzioneProfessionale.ForeColor = System.Drawing.Color.Black
        Me.EtiRetribuzioneProfessionale.Location = New System.Drawing.Point(133, 57)
        Me.EtiRetribuzioneProfessionale.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiRetribuzioneProfessionale.Name = "EtiRetribuzioneProfessionale"
        Me.EtiRetribuzioneProfessionale.Size = New System.Drawing.Size(70, 18)
        Me.EtiRetribuzioneProfessionale.TabIndex = 13
        Me.EtiRetribuzioneProfessionale.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiVacanzaContratto
        '
        Me.EtiVacanzaContratto.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiVacanzaContratto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiVacanzaContratto.ForeColor = System.Drawing.Color.Black
        Me.EtiVacanzaContratto.Location = New System.Drawing.Point(133, 75)
        Me.EtiVacanzaContratto.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiVacanzaContratto.Name = "EtiVacanzaContratto"
        Me.EtiVacanzaContratto.Size = New System.Drawing.Size(70, 18)
        Me.EtiVacanzaContratto.TabIndex = 14
        Me.EtiVacanzaContratto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipendioBase
        '
        Me.EtiStipendioBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiStipendioBase.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipendioBase.ForeColor = System.Drawing.Color.Black
        Me.EtiStipendioBase.Location = New System.Drawing.Point(133, 21)
        Me.EtiStipendioBase.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiStipendioBase.Name = "EtiStipendioBase"
        Me.EtiStipendioBase.Size = New System.Drawing.Size(70, 18)
        Me.EtiStipendioBase.TabIndex = 11
        Me.EtiStipendioBase.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiContingenzaBase
        '
        Me.EtiContingenzaBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiContingenzaBase.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiContingenzaBase.ForeColor = System.Drawing.Color.Black
        Me.EtiContingenzaBase.Location = New System.Drawing.Point(133, 39)
        Me.EtiContingenzaBase.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiContingenzaBase.Name = "EtiContingenzaBase"
        Me.EtiContingenzaBase.Size = New System.Drawing.Size(70, 18)
        Me.EtiContingenzaBase.TabIndex = 12
        Me.EtiContingenzaBase.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImp07
        '
        Me.EtiImp07.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiImp07.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImp07.ForeColor = System.Drawing.Color.Black
        Me.EtiImp07.Location = New System.Drawing.Point(6, 165)
        Me.EtiImp07.Name = "EtiImp07"
        Me.EtiImp07.Size = New System.Drawing.Size(125, 18)
        Me.EtiImp07.TabIndex = 9
        Me.EtiImp07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiImp08
        '
        Me.EtiImp08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiImp08.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImp08.ForeColor = System.Drawing.Color.Black
        Me.EtiImp08.Location = New System.Drawing.Point(6, 183)
        Me.EtiImp08.Name = "EtiImp08"
        Me.EtiImp08.Size = New System.Drawing.Size(125, 18)
        Me.EtiImp08.TabIndex = 10
        Me.EtiImp08.Text = "Tredicesima"
        Me.EtiImp08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiImp05
        '
        Me.EtiImp05.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiImp05.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImp05.ForeColor = System.Drawing.Color.Black
        Me.EtiImp05.Location = New System.Drawing.Point(6, 129)
        Me.EtiImp05.Name = "EtiImp05"
        Me.EtiImp05.Size = New System.Drawing.Size(125, 18)
        Me.EtiImp05.TabIndex = 7
        Me.EtiImp05.Text = "Adpersonam"
        Me.EtiImp05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiImp06
        '
        Me.EtiImp06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiImp06.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImp06.ForeColor = System.Drawing.Color.Black
        Me.EtiImp06.Location = New System.Drawing.Point(6, 147)
        Me.EtiImp06.Name = "EtiImp06"
        Me.EtiImp06.Size = New System.Drawing.Size(125, 18)
        Me.EtiImp06.TabIndex = 8
        Me.EtiImp06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiImp03
        '
        Me.EtiImp03.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiImp03.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImp03.ForeColor = System.Drawing.Color.Black
        Me.EtiImp03.Location = New System.Drawing.Point(6, 93)
        Me.EtiImp03.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.EtiImp03.Name = "EtiImp03"
        Me.EtiImp03.Size = New System.Drawing.Size(125, 18)
        Me.EtiImp03.TabIndex = 5
        Me.EtiImp03.Text = "Aumento"
        Me.EtiImp03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Eti001
        '
        Me.Eti001.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Eti001.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eti001.ForeColor = System.Drawing.Color.Black
        Me.Eti001.Location = New System.Drawing.Point(6, 111)
        Me.Eti001.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Eti001.Name = "Eti001"
        Me.Eti001.Size = New System.Drawing.Size(125, 18)
        Me.Eti001.TabIndex = 6
        Me.Eti001.Text = "Ore Aggiuntive"
        Me.Eti001.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label03
        '
        Me.Label03.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label03.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label03.ForeColor = System.Drawing.Color.Black
        Me.Label03.Location = New System.Drawing.Point(6, 57)
        Me.Label03.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label03.Name = "Label03"
        Me.Label03.Size = New System.Drawing.Size(125, 18)
        Me.Label03.TabIndex = 3
        Me.Label03.Text = "Comp. Profess."
        Me.Label03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiImp02
        '
        Me.EtiImp02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiImp02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImp02.ForeColor = System.Drawing.Color.Black
        Me.EtiImp02.Location = New System.Drawing.Point(6, 75)
        Me.EtiImp02.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.EtiImp02.Name = "EtiImp02"
        Me.EtiImp02.Size = New System.Drawing.Size(125, 18)
        Me.EtiImp02.TabIndex = 4
        Me.EtiImp02.Text = "Vacanza Contratt."
        Me.EtiImp02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label01
        '
        Me.Label01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label01.ForeColor = System.Drawing.Color.Black
        Me.Label01.Location = New System.Drawing.Point(6, 21)
        Me.Label01.Name = "Label01"
        Me.Label01.Size = New System.Drawing.Size(125, 18)
        Me.Label01.TabIndex = 1
        Me.Label01.Text = "Stipendio"
        Me.Label01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label02
        '
        Me.Label02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label02.ForeColor = System.Drawing.Color.Black
        Me.Label02.Location = New System.Drawing.Point(6, 39)
        Me.Label02.Name = "Label02"
        Me.Label02.Size = New System.Drawing.Size(125, 18)
        Me.Label02.TabIndex = 2
        Me.Label02.Text = "Contingenza"
        Me.Label02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label04
        '
        Me.Label04.BackColor = System.Drawing.Color.Fuchsia
        Me.Label04.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label04.ForeColor = System.Drawing.Color.Yellow
        Me.Label04.Location = New System.Drawing.Point(4, 205)
        Me.Label04.Name = "Label04"
        Me.Label04.Size = New System.Drawing.Size(125, 20)
        Me.Label04.TabIndex = 3
        Me.Label04.Text = "Totale"
        Me.Label04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.Color.Red
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Yellow
        Me.Label101.Location = New System.Drawing.Point(543, 225)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(119, 22)
        Me.Label101.TabIndex = 3
        Me.Label101.Text = "Stipendio netto"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPensione
        '
        Me.TabPensione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPensione.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPensione.Controls.Add(Me.Label25)
        Me.TabPensione.Controls.Add(Me.Panel3)
        Me.TabPensione.Location = New System.Drawing.Point(4, 25)
        Me.TabPensione.Name = "TabPensione"
        Me.TabPensione.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPensione.Size = New System.Drawing.Size(792, 333)
        Me.TabPensione.TabIndex = 2
        Me.TabPensione.Text = "Pensione"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(8, 6)
        Me.Label25.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(775, 22)
        Me.Label25.TabIndex = 34
        Me.Label25.Text = "Pensione"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.UseWaitCursor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Controls.Add(Me.Panel2)
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Location = New System.Drawing.Point(4, 35)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(783, 280)
        Me.Panel3.TabIndex = 4
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.EtiAnnoPens)
        Me.Panel5.Controls.Add(Me.Etipensfinale)
        Me.Panel5.Controls.Add(Me.Label57)
        Me.Panel5.Controls.Add(Me.EtiDataPensione)
        Me.Panel5.Controls.Add(Me.Label55)
        Me.Panel5.Location = New System.Drawing.Point(658, 55)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(120, 218)
        Me.Panel5.TabIndex = 4
        '
        'EtiAnnoPens
        '
        Me.EtiAnnoPens.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.EtiAnnoPens.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnnoPens.ForeColor = System.Drawing.Color.Yellow
        Me.EtiAnnoPens.Location = New System.Drawing.Point(6, 97)
        Me.EtiAnnoPens.Name = "EtiAnnoPens"
        Me.EtiAnnoPens.Size = New System.Drawing.Size(110, 23)
        Me.EtiAnnoPens.TabIndex = 24
        Me.EtiAnnoPens.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Etipensfinale
        '
        Me.Etipensfinale.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Etipensfinale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Etipensfinale.ForeColor = System.Drawing.Color.Yellow
        Me.Etipensfinale.Location = New System.Drawing.Point(5, 190)
        Me.Etipensfinale.Name = "Etipensfinale"
        Me.Etipensfinale.Size = New System.Drawing.Size(111, 20)
        Me.Etipensfinale.TabIndex = 23
        Me.Etipensfinale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Yellow
        Me.Label57.Location = New System.Drawing.Point(5, 160)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(108, 20)
        Me.Label57.TabIndex = 22
        Me.Label57.Text = "Importo"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDataPensione
        '
        Me.EtiDataPensione.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.EtiDataPensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataPensione.ForeColor = System.Drawing.Color.Yellow
        Me.EtiDataPensione.Location = New System.Drawing.Point(5, 52)
        Me.EtiDataPensione.Name = "EtiDataPensione"
        Me.EtiDataPensione.Size = New System.Drawing.Size(110, 23)
        Me.EtiDataPensione.TabIndex = 21
        Me.EtiDataPensione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Yellow
        Me.Label55.Location = New System.Drawing.Point(5, 25)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(109, 20)
        Me.Label55.TabIndex = 20
        Me.Label55.Text = "Data pensione"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.EtiPensDetLavDip)
        Me.Panel4.Controls.Add(Me.EtiIrpefSuPens)
        Me.Panel4.Controls.Add(Me.EtiPensDetAltriFam)
        Me.Panel4.Controls.Add(Me.EtiPensIrpefRegionale)
        Me.Panel4.Controls.Add(Me.EtiPensDetConiuge)
        Me.Panel4.Controls.Add(Me.EtiPensDetFigli)
        Me.Panel4.Controls.Add(Me.EtiPensImponibileIrpef)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.Label36)
        Me.Panel4.Controls.Add(Me.Label37)
        Me.Panel4.Controls.Add(Me.Label38)
        Me.Panel4.Controls.Add(Me.Label39)
        Me.Panel4.Controls.Add(Me.Label40)
        Me.Panel4.Controls.Add(Me.Label41)
        Me.Panel4.Controls.Add(Me.Label42)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Location = New System.Drawing.Point(430, 55)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(224, 218)
        Me.Panel4.TabIndex = 3
        '
        'EtiPensDetLavDip
        '
        Me.EtiPensDetLavDip.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiPensDetLavDip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPensDetLavDip.ForeColor = System.Drawing.Color.Black
        Me.EtiPensDetLavDip.Location = New System.Drawing.Point(151, 78)
        Me.EtiPensDetLavDip.Name = "EtiPensDetLavDip"
        Me.EtiPensDetLavDip.Size = New System.Drawing.Size(68, 18)
        Me.EtiPensDetLavDip.TabIndex = 29
        Me.EtiPensDetLavDip.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiIrpefSuPens
        '
        Me.EtiIrpefSuPens.BackColor = System.Drawing.Color.Fuchsia
        Me.EtiIrpefSuPens.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiIrpefSuPens.ForeColor = System.Drawing.Color.Yellow
        Me.EtiIrpefSuPens.Location = New System.Drawing.Point(151, 195)
        Me.EtiIrpefSuPens.Name = "EtiIrpefSuPens"
        Me.EtiIrpefSuPens.Size = New System.Drawing.Size(68, 18)
        Me.EtiIrpefSuPens.TabIndex = 28
        Me.EtiIrpefSuPens.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPensDetAltriFam
        '
        Me.EtiPensDetAltriFam.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiPensDetAltriFam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPensDetAltriFam.ForeColor = System.Drawing.Color.Black
        Me.EtiPensDetAltriFam.Location = New System.Drawing.Point(151, 141)
        Me.EtiPensDetAltriFam.Name = "EtiPensDetAltriFam"
        Me.EtiPensDetAltriFam.Size = New System.Drawing.Size(68, 18)
        Me.EtiPensDetAltriFam.TabIndex = 27
        Me.EtiPensDetAltriFam.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPensIrpefRegionale
        '
        Me.EtiPensIrpefRegionale.BackColor = System.Drawing.Color.Fuchsia
        Me.EtiPensIrpefRegionale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPensIrpefRegionale.ForeColor = System.Drawing.Color.Yellow
        Me.EtiPensIrpefRegionale.Location = New System.Drawing.Point(151, 174)
        Me.EtiPensIrpefRegionale.Name = "EtiPensIrpefRegionale"
        Me.EtiPensIrpefRegionale.Size = New System.Drawing.Size(68, 18)
        Me.EtiPensIrpefRegionale.TabIndex = 26
        Me.EtiPensIrpefRegionale.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPensDetConiuge
        '
        Me.EtiPensDetConiuge.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiPensDetConiuge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPensDetConiuge.ForeColor = System.Drawing.Color.Black
        Me.EtiPensDetConiuge.Location = New System.Drawing.Point(151, 99)
        Me.EtiPensDetConiuge.Name = "EtiPensDetConiuge"
        Me.EtiPensDetConiuge.Size = New System.Drawing.Size(68, 18)
        Me.EtiPensDetConiuge.TabIndex = 25
        Me.EtiPensDetConiuge.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPensDetFigli
        '
        Me.EtiPensDetFigli.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiPensDetFigli.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPensDetFigli.ForeColor = System.Drawing.Color.Black
        Me.EtiPensDetFigli.Location = New System.Drawing.Point(151, 120)
        Me.EtiPensDetFigli.Name = "EtiPensDetFigli"
        Me.EtiPensDetFigli.Size = New System.Drawing.Size(68, 18)
        Me.EtiPensDetFigli.TabIndex = 24
        Me.EtiPensDetFigli.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiPensImponibileIrpef
        '
        Me.EtiPensImponibileIrpef.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiPensImponibileIrpef.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiPensImponibileIrpef.ForeColor = System.Drawing.Color.Black
        Me.EtiPensImponibileIrpef.Location = New System.Drawing.Point(151, 51)
        Me.EtiPensImponibileIrpef.Name = "EtiPensImponibileIrpef"
        Me.EtiPensImponibileIrpef.Size = New System.Drawing.Size(68, 18)
        Me.EtiPensImponibileIrpef.TabIndex = 23
        Me.EtiPensImponibileIrpef.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(151, 3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(68, 18)
        Me.Label7.TabIndex = 20
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(151, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(68, 18)
        Me.Label8.TabIndex = 21
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Fuchsia
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Yellow
        Me.Label36.Location = New System.Drawing.Point(2, 195)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(146, 18)
        Me.Label36.TabIndex = 19
        Me.Label36.Text = "IRPEF"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Fuchsia
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Yellow
        Me.Label37.Location = New System.Drawing.Point(3, 174)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(145, 18)
        Me.Label37.TabIndex = 18
        Me.Label37.Text = "IRPEF Regionale"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(3, 141)
        Me.Label38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(145, 18)
        Me.Label38.TabIndex = 17
        Me.Label38.Text = "Ded. Altri"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(3, 120)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(145, 18)
        Me.Label39.TabIndex = 16
        Me.Label39.Text = "Ded. Figli"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
    End Sub

End Class
