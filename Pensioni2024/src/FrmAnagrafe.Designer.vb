<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAnagrafe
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
    'Non modificarla all'interno dell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        TxtCognome = New TextBox()
        Label1 = New Label()
        Label2 = New Label()
        TxtNome = New TextBox()
        MtxtDataNascita = New MaskedTextBox()
        Label3 = New Label()
        TxtSesso = New TextBox()
        Label4 = New Label()
        Label5 = New Label()
        CmbConiuge = New ComboBox()
        TxtFigliMag3 = New TextBox()
        TxtFigliMin3 = New TextBox()
        TxtAltriFam = New TextBox()
        CmbTipoPensione = New ComboBox()
        GroupBox1 = New GroupBox()
        GroupBox2 = New GroupBox()
        EtiAltroSettore = New Label()
        CmbMansione = New ComboBox()
        Label12 = New Label()
        Label9 = New Label()
        Label6 = New Label()
        EtiNomeRegione = New Label()
        MtxtDataImmissioneEconomica = New MaskedTextBox()
        Label11 = New Label()
        Label10 = New Label()
        Label8 = New Label()
        Label7 = New Label()
        CmbAnnoStipendio = New ComboBox()
        CmbMeseStipendio = New ComboBox()
        CmbAnnoPensione = New ComboBox()
        CmbMesePensione = New ComboBox()
        MtxtDataImmissioneGiuridica = New MaskedTextBox()
        TextBox1 = New TextBox()
        TTAnagrafe = New ToolTip(components)
        GroupBox1.SuspendLayout()
        GroupBox2.SuspendLayout()
        SuspendLayout()
        ' 
        ' TxtCognome
        ' 
        TxtCognome.BackColor = Color.Blue
        TxtCognome.BorderStyle = BorderStyle.FixedSingle
        TxtCognome.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        TxtCognome.ForeColor = Color.White
        TxtCognome.Location = New Point(78, 21)
        TxtCognome.Margin = New Padding(4)
        TxtCognome.MaxLength = 40
        TxtCognome.Name = "TxtCognome"
        TxtCognome.Size = New Size(246, 22)
        TxtCognome.TabIndex = 0
        ' 
        ' Label1
        ' 
        Label1.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label1.Location = New Point(6, 21)
        Label1.Name = "Label1"
        Label1.Size = New Size(69, 22)
        Label1.TabIndex = 1
        Label1.Text = "Cognome"
        Label1.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Label2
        ' 
        Label2.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label2.Location = New Point(327, 21)
        Label2.Name = "Label2"
        Label2.Size = New Size(78, 22)
        Label2.TabIndex = 3
        Label2.Text = "Nome"
        Label2.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' TxtNome
        ' 
        TxtNome.BackColor = Color.Blue
        TxtNome.BorderStyle = BorderStyle.FixedSingle
        TxtNome.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        TxtNome.ForeColor = Color.White
        TxtNome.Location = New Point(408, 21)
        TxtNome.Margin = New Padding(4)
        TxtNome.MaxLength = 40
        TxtNome.Name = "TxtNome"
        TxtNome.Size = New Size(246, 22)
        TxtNome.TabIndex = 1
        ' 
        ' MtxtDataNascita
        ' 
        MtxtDataNascita.BackColor = Color.Blue
        MtxtDataNascita.BorderStyle = BorderStyle.FixedSingle
        MtxtDataNascita.Cursor = Cursors.Arrow
        MtxtDataNascita.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        MtxtDataNascita.ForeColor = Color.White
        MtxtDataNascita.InsertKeyMode = InsertKeyMode.Insert
        MtxtDataNascita.Location = New Point(78, 51)
        MtxtDataNascita.Margin = New Padding(0)
        MtxtDataNascita.Mask = "00/00/0000"
        MtxtDataNascita.Name = "MtxtDataNascita"
        MtxtDataNascita.Size = New Size(104, 22)
        MtxtDataNascita.TabIndex = 2
        MtxtDataNascita.TextAlign = HorizontalAlignment.Center
        MtxtDataNascita.ValidatingType = GetType(Date)
        ' 
        ' Label3
        ' 
        Label3.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label3.Location = New Point(6, 51)
        Label3.Name = "Label3"
        Label3.Size = New Size(69, 22)
        Label3.TabIndex = 5
        Label3.Text = "Nato il"
        Label3.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' TxtSesso
        ' 
        TxtSesso.BackColor = Color.Blue
        TxtSesso.BorderStyle = BorderStyle.FixedSingle
        TxtSesso.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        TxtSesso.ForeColor = Color.White
        TxtSesso.Location = New Point(288, 51)
        TxtSesso.Margin = New Padding(4)
        TxtSesso.MaxLength = 1
        TxtSesso.Name = "TxtSesso"
        TxtSesso.Size = New Size(36, 22)
        TxtSesso.TabIndex = 3
        TxtSesso.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label4
        ' 
        Label4.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label4.Location = New Point(234, 54)
        Label4.Name = "Label4"
        Label4.Size = New Size(48, 16)
        Label4.TabIndex = 7
        Label4.Text = "Sesso"
        ' 
        ' Label5
        ' 
        Label5.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label5.Location = New Point(327, 51)
        Label5.Name = "Label5"
        Label5.Size = New Size(78, 22)
        Label5.TabIndex = 8
        Label5.Text = "Coniuge"
        Label5.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' CmbConiuge
        ' 
        CmbConiuge.AutoCompleteMode = AutoCompleteMode.Append
        CmbConiuge.AutoCompleteSource = AutoCompleteSource.ListItems
        CmbConiuge.BackColor = Color.Blue
        CmbConiuge.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmbConiuge.ForeColor = Color.White
        CmbConiuge.FormattingEnabled = True
        CmbConiuge.Items.AddRange(New Object() {"A carico", "Non a carico", "Senza"})
        CmbConiuge.Location = New Point(408, 51)
        CmbConiuge.Name = "CmbConiuge"
        CmbConiuge.Size = New Size(147, 24)
        CmbConiuge.TabIndex = 4
        ' 
        ' TxtFigliMag3
        ' 
        TxtFigliMag3.BackColor = Color.Blue
        TxtFigliMag3.BorderStyle = BorderStyle.FixedSingle
        TxtFigliMag3.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        TxtFigliMag3.ForeColor = Color.White
        TxtFigliMag3.Location = New Point(558, 51)
        TxtFigliMag3.Margin = New Padding(4)
        TxtFigliMag3.MaxLength = 3
        TxtFigliMag3.Name = "TxtFigliMag3"
        TxtFigliMag3.Size = New Size(30, 22)
        TxtFigliMag3.TabIndex = 5
        ' 
        ' TxtFigliMin3
        ' 
        TxtFigliMin3.BackColor = Color.Blue
        TxtFigliMin3.BorderStyle = BorderStyle.FixedSingle
        TxtFigliMin3.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        TxtFigliMin3.ForeColor = Color.White
        TxtFigliMin3.Location = New Point(591, 51)
        TxtFigliMin3.Margin = New Padding(4)
        TxtFigliMin3.MaxLength = 3
        TxtFigliMin3.Name = "TxtFigliMin3"
        TxtFigliMin3.Size = New Size(30, 22)
        TxtFigliMin3.TabIndex = 6
        ' 
        ' TxtAltriFam
        ' 
        TxtAltriFam.BackColor = Color.Blue
        TxtAltriFam.BorderStyle = BorderStyle.FixedSingle
        TxtAltriFam.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        TxtAltriFam.ForeColor = Color.White
        TxtAltriFam.Location = New Point(624, 51)
        TxtAltriFam.Margin = New Padding(4)
        TxtAltriFam.MaxLength = 3
        TxtAltriFam.Name = "TxtAltriFam"
        TxtAltriFam.Size = New Size(30, 22)
        TxtAltriFam.TabIndex = 7
        ' 
        ' CmbTipoPensione
        ' 
        CmbTipoPensione.AutoCompleteMode = AutoCompleteMode.Append
        CmbTipoPensione.AutoCompleteSource = AutoCompleteSource.ListItems
        CmbTipoPensione.BackColor = Color.Blue
        CmbTipoPensione.DisplayMember = "CodicePensione"
        CmbTipoPensione.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmbTipoPensione.ForeColor = Color.White
        CmbTipoPensione.FormattingEnabled = True
        CmbTipoPensione.Location = New Point(78, 51)
        CmbTipoPensione.Name = "CmbTipoPensione"
        CmbTipoPensione.Size = New Size(246, 24)
        CmbTipoPensione.TabIndex = 3
        CmbTipoPensione.ValueMember = "CodicePensione"
        ' 
        ' GroupBox1
        ' 
        GroupBox1.BackColor = Color.Bisque
        GroupBox1.Controls.Add(Label1)
        GroupBox1.Controls.Add(Label3)
        GroupBox1.Controls.Add(TxtCognome)
        GroupBox1.Controls.Add(TxtAltriFam)
        GroupBox1.Controls.Add(Label2)
        GroupBox1.Controls.Add(TxtFigliMin3)
        GroupBox1.Controls.Add(TxtNome)
        GroupBox1.Controls.Add(TxtFigliMag3)
        GroupBox1.Controls.Add(MtxtDataNascita)
        GroupBox1.Controls.Add(CmbConiuge)
        GroupBox1.Controls.Add(Label4)
        GroupBox1.Controls.Add(Label5)
        GroupBox1.Controls.Add(TxtSesso)
        GroupBox1.FlatStyle = FlatStyle.System
        GroupBox1.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GroupBox1.Location = New Point(4, 6)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New Size(660, 80)
        GroupBox1.TabIndex = 15
        GroupBox1.TabStop = False
        GroupBox1.Text = "Anagrafe"
        ' 
        ' GroupBox2
        ' 
        GroupBox2.Controls.Add(EtiAltroSettore)
        GroupBox2.Controls.Add(CmbMansione)
        GroupBox2.Controls.Add(Label12)
        GroupBox2.Controls.Add(Label9)
        GroupBox2.Controls.Add(Label6)
        GroupBox2.Controls.Add(EtiNomeRegione)
        GroupBox2.Controls.Add(MtxtDataImmissioneEconomica)
        GroupBox2.Controls.Add(Label11)
        GroupBox2.Controls.Add(Label10)
        GroupBox2.Controls.Add(Label8)
        GroupBox2.Controls.Add(Label7)
        GroupBox2.Controls.Add(CmbAnnoStipendio)
        GroupBox2.Controls.Add(CmbMeseStipendio)
        GroupBox2.Controls.Add(CmbAnnoPensione)
        GroupBox2.Controls.Add(CmbMesePensione)
        GroupBox2.Controls.Add(MtxtDataImmissioneGiuridica)
        GroupBox2.Controls.Add(CmbTipoPensione)
        GroupBox2.FlatStyle = FlatStyle.Flat
        GroupBox2.Location = New Point(4, 87)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New Size(660, 110)
        GroupBox2.TabIndex = 16
        GroupBox2.TabStop = False
        ' 
        ' EtiAltroSettore
        ' 
        EtiAltroSettore.BackColor = Color.FromArgb(CByte(192), CByte(255), CByte(255))
        EtiAltroSettore.BorderStyle = BorderStyle.FixedSingle
        EtiAltroSettore.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        EtiAltroSettore.Location = New Point(78, -2)
        EtiAltroSettore.Margin = New Padding(3, 0, 30, 0)
        EtiAltroSettore.Name = "EtiAltroSettore"
        EtiAltroSettore.Size = New Size(246, 24)
        EtiAltroSettore.TabIndex = 31
        EtiAltroSettore.Text = "     Altro Settore"
        EtiAltroSettore.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' CmbMansione
        ' 
        CmbMansione.AutoCompleteMode = AutoCompleteMode.Append
        CmbMansione.AutoCompleteSource = AutoCompleteSource.ListItems
        CmbMansione.BackColor = Color.Blue
        CmbMansione.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmbMansione.ForeColor = Color.White
        CmbMansione.FormattingEnabled = True
        CmbMansione.Location = New Point(78, 19)
        CmbMansione.Name = "CmbMansione"
        CmbMansione.Size = New Size(246, 24)
        CmbMansione.TabIndex = 0
        ' 
        ' Label12
        ' 
        Label12.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label12.Location = New Point(6, 81)
        Label12.Margin = New Padding(1, 0, 1, 0)
        Label12.Name = "Label12"
        Label12.Size = New Size(69, 22)
        Label12.TabIndex = 30
        Label12.Text = "Regione"
        Label12.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Label9
        ' 
        Label9.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label9.Location = New Point(495, 24)
        Label9.Name = "Label9"
        Label9.Size = New Size(66, 22)
        Label9.TabIndex = 29
        Label9.Text = "Im. Eco."
        Label9.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Label6
        ' 
        Label6.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label6.Location = New Point(3, 21)
        Label6.Name = "Label6"
        Label6.Size = New Size(72, 22)
        Label6.TabIndex = 28
        Label6.Text = "Mansione"
        Label6.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' EtiNomeRegione
        ' 
        EtiNomeRegione.BackColor = Color.FromArgb(CByte(192), CByte(255), CByte(255))
        EtiNomeRegione.BorderStyle = BorderStyle.FixedSingle
        EtiNomeRegione.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        EtiNomeRegione.Location = New Point(78, 81)
        EtiNomeRegione.Name = "EtiNomeRegione"
        EtiNomeRegione.Size = New Size(246, 20)
        EtiNomeRegione.TabIndex = 27
        ' 
        ' MtxtDataImmissioneEconomica
        ' 
        MtxtDataImmissioneEconomica.BackColor = Color.Blue
        MtxtDataImmissioneEconomica.BorderStyle = BorderStyle.FixedSingle
        MtxtDataImmissioneEconomica.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        MtxtDataImmissioneEconomica.ForeColor = Color.White
        MtxtDataImmissioneEconomica.Location = New Point(567, 21)
        MtxtDataImmissioneEconomica.Mask = "00/00/0000"
        MtxtDataImmissioneEconomica.Name = "MtxtDataImmissioneEconomica"
        MtxtDataImmissioneEconomica.Size = New Size(87, 22)
        MtxtDataImmissioneEconomica.TabIndex = 2
        MtxtDataImmissioneEconomica.TextAlign = HorizontalAlignment.Center
        MtxtDataImmissioneEconomica.ValidatingType = GetType(Date)
        ' 
        ' Label11
        ' 
        Label11.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label11.Location = New Point(327, 81)
        Label11.Name = "Label11"
        Label11.Size = New Size(78, 22)
        Label11.TabIndex = 24
        Label11.Text = "Data Stip."
        Label11.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Label10
        ' 
        Label10.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label10.Location = New Point(327, 51)
        Label10.Name = "Label10"
        Label10.Size = New Size(78, 22)
        Label10.TabIndex = 23
        Label10.Text = "Data Pens."
        Label10.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Label8
        ' 
        Label8.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label8.Location = New Point(327, 24)
        Label8.Name = "Label8"
        Label8.Size = New Size(78, 22)
        Label8.TabIndex = 21
        Label8.Text = "Imm. Giur."
        Label8.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Label7
        ' 
        Label7.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label7.Location = New Point(6, 51)
        Label7.Margin = New Padding(1, 0, 1, 0)
        Label7.Name = "Label7"
        Label7.Size = New Size(69, 22)
        Label7.TabIndex = 20
        Label7.Text = "Pensione"
        Label7.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' CmbAnnoStipendio
        ' 
        CmbAnnoStipendio.AutoCompleteMode = AutoCompleteMode.Append
        CmbAnnoStipendio.AutoCompleteSource = AutoCompleteSource.ListItems
        CmbAnnoStipendio.BackColor = Color.Blue
        CmbAnnoStipendio.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmbAnnoStipendio.ForeColor = Color.White
        CmbAnnoStipendio.FormattingEnabled = True
        CmbAnnoStipendio.Location = New Point(564, 81)
        CmbAnnoStipendio.Name = "CmbAnnoStipendio"
        CmbAnnoStipendio.Size = New Size(90, 24)
        CmbAnnoStipendio.TabIndex = 7
        ' 
        ' CmbMeseStipendio
        ' 
        CmbMeseStipendio.AutoCompleteMode = AutoCompleteMode.Append
        CmbMeseStipendio.AutoCompleteSource = AutoCompleteSource.ListItems
        CmbMeseStipendio.BackColor = Color.Blue
        CmbMeseStipendio.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmbMeseStipendio.ForeColor = Color.White
        CmbMeseStipendio.FormattingEnabled = True
        CmbMeseStipendio.Location = New Point(408, 81)
        CmbMeseStipendio.Name = "CmbMeseStipendio"
        CmbMeseStipendio.Size = New Size(153, 24)
        CmbMeseStipendio.TabIndex = 6
        ' 
        ' CmbAnnoPensione
        ' 
        CmbAnnoPensione.AutoCompleteMode = AutoCompleteMode.Append
        CmbAnnoPensione.AutoCompleteSource = AutoCompleteSource.ListItems
        CmbAnnoPensione.BackColor = Color.Blue
        CmbAnnoPensione.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmbAnnoPensione.ForeColor = Color.White
        CmbAnnoPensione.FormattingEnabled = True
        CmbAnnoPensione.Location = New Point(564, 51)
        CmbAnnoPensione.Name = "CmbAnnoPensione"
        CmbAnnoPensione.Size = New Size(90, 24)
        CmbAnnoPensione.TabIndex = 5
        ' 
        ' CmbMesePensione
        ' 
        CmbMesePensione.AutoCompleteMode = AutoCompleteMode.Append
        CmbMesePensione.AutoCompleteSource = AutoCompleteSource.ListItems
        CmbMesePensione.BackColor = Color.Blue
        CmbMesePensione.DisplayMember = "NumeroMese"
        CmbMesePensione.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmbMesePensione.ForeColor = Color.White
        CmbMesePensione.FormattingEnabled = True
        CmbMesePensione.Location = New Point(408, 51)
        CmbMesePensione.Name = "CmbMesePensione"
        CmbMesePensione.Size = New Size(153, 24)
        CmbMesePensione.TabIndex = 4
        CmbMesePensione.ValueMember = "NumeroMese"
        ' 
        ' MtxtDataImmissioneGiuridica
        ' 
        MtxtDataImmissioneGiuridica.BackColor = Color.Blue
        MtxtDataImmissioneGiuridica.BorderStyle = BorderStyle.FixedSingle
        MtxtDataImmissioneGiuridica.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        MtxtDataImmissioneGiuridica.ForeColor = Color.White
        MtxtDataImmissioneGiuridica.Location = New Point(408, 21)
        MtxtDataImmissioneGiuridica.Mask = "00/00/0000"
        MtxtDataImmissioneGiuridica.Name = "MtxtDataImmissioneGiuridica"
        MtxtDataImmissioneGiuridica.Size = New Size(87, 22)
        MtxtDataImmissioneGiuridica.TabIndex = 1
        MtxtDataImmissioneGiuridica.TextAlign = HorizontalAlignment.Center
        MtxtDataImmissioneGiuridica.ValidatingType = GetType(Date)
        ' 
        ' TextBox1
        ' 
        TextBox1.BackColor = Color.Blue
        TextBox1.Font = New Font("Microsoft Sans Serif", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        TextBox1.ForeColor = Color.White
        TextBox1.Location = New Point(117, 24)
        TextBox1.Margin = New Padding(4)
        TextBox1.Name = "TextBox1"
        TextBox1.Size = New Size(234, 24)
        TextBox1.TabIndex = 0
        ' 
        ' TTAnagrafe
        ' 
        TTAnagrafe.IsBalloon = True
        ' 
        ' FrmAnagrafe
        ' 
        AutoScaleDimensions = New SizeF(9F, 18F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.Bisque
        BackgroundImageLayout = ImageLayout.None
        ClientSize = New Size(668, 205)
        Controls.Add(GroupBox2)
        Controls.Add(GroupBox1)
        Font = New Font("Microsoft Sans Serif", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        FormBorderStyle = FormBorderStyle.None
        Margin = New Padding(4)
        Name = "FrmAnagrafe"
        StartPosition = FormStartPosition.Manual
        Text = "Anagrafe"
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        GroupBox2.ResumeLayout(False)
        GroupBox2.PerformLayout()
        ResumeLayout(False)

    End Sub

    Friend WithEvents TxtCognome As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents TxtNome As TextBox
    Friend WithEvents MtxtDataNascita As MaskedTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents TxtSesso As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents CmbConiuge As ComboBox
    Friend WithEvents TxtFigliMag3 As TextBox
    Friend WithEvents TxtFigliMin3 As TextBox
    Friend WithEvents TxtAltriFam As TextBox
    Friend WithEvents CmbTipoPensione As ComboBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents CmbAnnoPensione As ComboBox
    Friend WithEvents CmbMesePensione As ComboBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents CmbAnnoStipendio As ComboBox
    Friend WithEvents CmbMeseStipendio As ComboBox
    Friend WithEvents MtxtDataImmissioneGiuridica As MaskedTextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents MtxtDataImmissioneEconomica As MaskedTextBox
    Friend WithEvents EtiNomeRegione As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents TTAnagrafe As ToolTip
    Friend WithEvents CmbMansione As ComboBox
    Friend WithEvents EtiAltroSettore As Label
End Class
