''' <summary>
''' Edit form for the employee's personal and pension data, kept in step with the shared
''' DatiAnagrafe record. The constructor fills the month, year, pension-type and role lists from
''' DsArcPensDip and binds them to the combos. On load and on each activation, AggiornaControlli
''' copies the record into the controls and Ricalcola recomputes the career. After that, each change
''' handler first checks whether its control has focus, so only user edits are written back to
''' DatiAnagrafe; values the code sets itself are not written back. Date and number edits end with
''' Ricalcola, so the status bar reflects every accepted change.
''' </summary>
Public Class FrmAnagrafe
    ''' <summary>
    ''' Filtered views over DsArcPensDip tables, built in CreaDataSet and used as combo data sources
    ''' in InizializzaBinding; the two month views share one table but are separate objects, so each
    ''' combo keeps its own position.
    ''' </summary>
    Private DvMesiStipendio As New DataView
    Private DvMesiPensione As New DataView
    Private DvTipoPensione As New DataView
    Private DvTipoMansione As New DataView

    Public Sub New()
        InitializeComponent()
        ' Tooltips and dataset setup are in separate Try blocks, so a tooltip failure is reported
        ' but does not stop the lists from being built and bound.
        Try
            TTAnagrafe.SetToolTip(TxtCognome, "Indicare il cognome del dipendente")
            TTAnagrafe.SetToolTip(TxtNome, "Indicare il nome del dipendente")
            TTAnagrafe.SetToolTip(TxtFigliMin3, "Indicare il numero di figli età inferiore a 3 anni")
            TTAnagrafe.SetToolTip(TxtFigliMag3, "Numero di figli età maggiore di 3 anni")
            TTAnagrafe.SetToolTip(TxtAltriFam, "Numero di altri familiari a carico")
            TTAnagrafe.SetToolTip(TxtSesso, "Indicare il sesso con M o F")
            TTAnagrafe.SetToolTip(MtxtDataNascita, "Indicare la data di nascita del dipendente")
            TTAnagrafe.SetToolTip(CmbTipoPensione, "Scegliere il tipo di pensione")
            TTAnagrafe.SetToolTip(CmbMeseStipendio, "Indicare il mese dicalcolo dello stipendio")
            TTAnagrafe.SetToolTip(CmbMesePensione, "Indicare il mese dicalcolo della pensione")
            TTAnagrafe.SetToolTip(CmbConiuge, "Scegliere il dato tra quelle riportate  ")
            TTAnagrafe.SetToolTip(CmbAnnoStipendio, "Anno calcolo dello stipendio")
            TTAnagrafe.SetToolTip(CmbAnnoPensione, "")
            TTAnagrafe.SetToolTip(MtxtDataImmissioneGiuridica, "Indicare la data di immissione giuridica (cambia anche quella economica)")
            TTAnagrafe.SetToolTip(MtxtDataImmissioneEconomica, "Indicare la data di immissione economica, deve essere non precedente alla giuridica")
            TTAnagrafe.SetToolTip(CmbMansione, "Scegliere la qualifica posseduta la momento della prima immissione in ruolo")
        Catch ex As Exception
            MostraErrore(ex, "Inizializza Anagrafe", "")
        End Try
        Try
            CreaDataSet()
            InizializzaBinding()
        Catch ex As Exception
            MostraErrore(ex, "Inizializza Anagrafe", "")
        End Try
        ' The label is put at the same height as the role combo because AggiornaControlli shows
        ' one or the other in that spot, depending on the role code.
        EtiAltroSettore.Top = CmbMansione.Top
        EtiAltroSettore.Visible = False
        CmbMansione.Visible = True
    End Sub

    Private Sub FrmAnagrafe_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Status panel 2 shows the code of the record being edited.
        MdiFrmBase.BarraStato.Panels(2).Text = DatiAnagrafe.CodiceDipende
        ' Set again on every load, whatever value the record held before.
        DatiAnagrafe.Flag18_Contributivo = True
        ' The region name is shown only for codes 1 to 21; any other value leaves the label as it
        ' is.
        If Val(CodiceRegione) > 0 And Val(CodiceRegione) < 22 Then
            EtiNomeRegione.Text = NomeRegione
        End If
        AggiornaControlli()
        Ricalcola()
        TxtCognome.Focus()
    End Sub

    ''' <summary>
    ''' Runs each time the form regains focus, so changes made to DatiAnagrafe by other forms are
    ''' shown again here.
    ''' </summary>
    Private Sub FrmAnagrafe_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        AggiornaControlli()
        Ricalcola()
        TxtCognome.Focus()

    End Sub


    '==============================================================
    Private Sub CreaDataSet()

        Try

            ' Roles are filtered by contract type and the role-entry flag and sorted by name for
            ' the role combo.
            DvTipoMansione.Table = DsArcPensDip.Tables("TabMansione")
            DvTipoMansione.RowFilter = "TipoContratto ='1' or TipoContratto ='4' and ImmissioneInruolo='S'"
            DvTipoMansione.Sort = "NomeMansione ASC"

            DvMesiStipendio.Table = DsArcPensDip.Tables("DatiMesi")
            DvMesiPensione.Table = DsArcPensDip.Tables("DatiMesi")
            ' With no wildcard in the pattern, the like filter keeps only rows whose TipoCalcolo
            ' is exactly M.
            DvMesiPensione.RowFilter = "TipoCalcolo like 'M'"
            DvMesiStipendio.RowFilter = "TipoCalcolo like 'M'"
            DvTipoPensione.Table = DsArcPensDip.Tables("TipoPensione")
            ' Only pension types with FlagFornero set appear, in the order given by Posizione.
            DvTipoPensione.RowFilter = "FlagFornero = TRUE"
            DvTipoPensione.Sort = "Posizione ASC"

            Dim Inizio As Integer = 2008
            ' A zero AltriAnni is replaced with 25 and written back to the shared value. The year
            ' lists then run from 2008 to the current year plus 25, so in year Y they hold 2008
            ' through Y+25.
            If AltriAnni = 0 Then AltriAnni = 25
            Dim AnnoCorrente As Short = Date.Today.Year
            For Anno As Short = Inizio To AnnoCorrente + AltriAnni
                CmbAnnoStipendio.Items.Add(Anno.ToString.Trim)
                CmbAnnoPensione.Items.Add(Anno.ToString.Trim)
            Next

        Catch ex As Exception
            MostraErrore(ex, "Crea Dataset Anagrafe", "")
        End Try
    End Sub

    '==============================================================
    Private Sub InizializzaBinding()
        CmbMansione.SelectedIndex = -1                ' così risconosce che l'evento di index cahnge corrisponde ad un inizializzazione e non ad una operazione dell'utente
        ' Display and value columns are set before DataSource, so the list binds once using the
        ' intended columns.
        CmbMansione.DisplayMember = "NomeMansione"
        CmbMansione.ValueMember = "CodiceMansione"
        CmbMansione.DataSource = DvTipoMansione

        CmbTipoPensione.DisplayMember = "CausalePensione"
        CmbTipoPensione.ValueMember = "CodicePensione"
        CmbTipoPensione.DataSource = DvTipoPensione

        CmbMeseStipendio.DisplayMember = "NomeMese"
        CmbMeseStipendio.ValueMember = "NumeroMese"
        CmbMeseStipendio.DataSource = DvMesiStipendio
        ' Start on the first month and first year (2008); AggiornaControlli later replaces these
        ' with the values stored in the record.
        CmbMeseStipendio.SelectedIndex = 0
        CmbAnnoStipendio.SelectedIndex = 0

        CmbMesePensione.DisplayMember = "NomeMese"
        CmbMesePensione.ValueMember = "NumeroMese"
        CmbMesePensione.DataSource = DvMesiPensione
        CmbMesePensione.SelectedIndex = 0
        CmbAnnoPensione.SelectedIndex = 0
    End Sub
    '==============================================================
    Private Sub Tasto_Down(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles _
        TxtCognome.KeyDown, TxtNome.KeyDown, TxtSesso.KeyDown, MtxtDataNascita.KeyDown,
        CmbTipoPensione.KeyDown, CmbMeseStipendio.KeyDown, CmbMesePensione.KeyDown, CmbConiuge.KeyDown,
        CmbAnnoStipendio.KeyDown, CmbAnnoPensione.KeyDown, TxtFigliMag3.KeyDown, TxtFigliMin3.KeyDown,
        TxtAltriFam.KeyDown, MtxtDataImmissioneGiuridica.KeyDown, MtxtDataImmissioneEconomica.KeyDown,
        CmbMansione.KeyDown
        ' Late-bound access: every control wired to this handler has a Name property.
        Dim NomeControllo As String = sender.name

        Select Case e.KeyValue
            ' Enter moves forward in tab order, and Ctrl+Enter moves backward. SuppressKeyPress
            ' keeps the Enter key from reaching the control itself.
            Case 13
                If Not e.Control Then
                    e.SuppressKeyPress = True
                    ' The salary year is treated as the last field, so Enter there wraps back to
                    ' the surname.
                    If NomeControllo = "CmbAnnoStipendio" Then
                        TxtCognome.Focus()
                    Else
                        SelectNextControl(ActiveControl, True, True, True, True)
                    End If

                Else
                    e.SuppressKeyPress = True
                    ' Ctrl+Enter on the surname, the first field, does nothing, so backward moves
                    ' never wrap.
                    If NomeControllo = "TxtCognome" Then
                    Else
                        SelectNextControl(ActiveControl, False, True, True, True)
                    End If
                End If
        End Select
    End Sub

    '=================================================
    Friend Sub AggiornaControlli()
        '=================================================================
        'questa serve in caso di lettura di file storici prima della 
        'funzioni di controllo dell'anagrafe
        On Error Resume Next
        ' On Error Resume Next is in force, so a failing statement is skipped and the remaining
        ' controls are still filled.
        Dim Mese, Anno As Integer
        ' A missing pension date defaults to September 1: this year while the current month is
        ' January to August, next year from September on. In May the year stays the same; in
        ' October it moves to the next year.
        If DatiAnagrafe.DataPensione <= DataErrata Then
            Mese = 9  'al primo di settembre
            Anno = Date.Now.Year
            If Date.Now.Month > 8 Then Anno += 1

            DatiAnagrafe.MesePensione(True) = Mese
            DatiAnagrafe.AnnoPensione(True) = Anno
        End If

        ' A salary year of 1970 or earlier counts as unset and is taken from the pension date,
        ' with the month one less. Pension month 9 gives salary month 8.
        If CDbl(DatiAnagrafe.AnnoCalcoloStipendio) <= 1970 Then
            DatiAnagrafe.AnnoCalcoloStipendio = DatiAnagrafe.AnnoPensione(True)
            DatiAnagrafe.MeseCalcoloStipendio = DatiAnagrafe.MesePensione(True) - 1 'DatiAnagrafe.Mese indica il mese precedente il primo giorno d lavoro 
        End If

        ' For pension dates after the cutoff in the code, the Anz type code is converted to Ant
        ' before the combo is set.
        If DatiAnagrafe.DataPensione > #12/31/2011# Then
            If DatiAnagrafe.CodiceTipoPensione = "Anz" Then
                DatiAnagrafe.CodiceTipoPensione = "Ant"
            End If
        End If


        TxtCognome.Text = DatiAnagrafe.Cognome
        TxtNome.Text = DatiAnagrafe.Nome
        TxtSesso.Text = DatiAnagrafe.Sesso
        TxtFigliMag3.Text = DatiAnagrafe.NumeroFigliMag3.ToString.Trim
        TxtFigliMin3.Text = DatiAnagrafe.NumeroFigliMin3.ToString.Trim
        TxtAltriFam.Text = DatiAnagrafe.NumeroAltriFam.ToString.Trim
        ' The spouse value is stored as the combo index, so it is set back as an index;
        ' CmbConiuge_SelectedIndexChanged stores it the same way.
        CmbConiuge.SelectedIndex = DatiAnagrafe.DatoConiuge
        CmbTipoPensione.SelectedValue = DatiAnagrafe.CodiceTipoPensione

        ' Months 1 to 12 map to indexes 0 to 11, so month 8 selects the eighth row of the month
        ' view.
        CmbMeseStipendio.SelectedIndex = DatiAnagrafe.MeseCalcoloStipendio - 1
        CmbAnnoStipendio.Text = DatiAnagrafe.AnnoCalcoloStipendio
        CmbMesePensione.SelectedIndex = DatiAnagrafe.MesePensione(True) - 1
        CmbAnnoPensione.Text = DatiAnagrafe.AnnoPensione(True)

        ' Codes 30 to 33 hide the role combo and show the alternative label in its place, so no
        ' combo value is selected for them.
        Select Case DatiAnagrafe.CodiceMansione(True)
            Case 30, 31, 32, 33

                CmbMansione.Visible = False
                EtiAltroSettore.Visible = True
            Case Else
                CmbMansione.Visible = True
                EtiAltroSettore.Visible = False
                ' The list's CodiceMansione column is Short: the value is given in that type to match.
                CmbMansione.SelectedValue = CShort(DatiAnagrafe.CodiceMansione(True))
                ' Code 14 disables the salary-tools command; every other code shown in the combo
                ' enables it.
                If DatiAnagrafe.CodiceMansione(True) = 14 Then
                    MdiFrmBase.CmdUtiliStipendi.Enabled = False
                Else
                    MdiFrmBase.CmdUtiliStipendi.Enabled = True
                End If

        End Select
        ' Dates not after DataErrata count as unset and leave the masked box empty instead of
        ' showing a placeholder date.
        If DatiAnagrafe.DataNascita > DatiAnagrafe.DataErrata Then
            MtxtDataNascita.Text = DatiAnagrafe.DataNascita.ToShortDateString
        Else
            MtxtDataNascita.Text = ""
        End If
        If DatiAnagrafe.DataImmissioneGiuridica > DatiAnagrafe.DataErrata Then
            MtxtDataImmissioneGiuridica.Text = DatiAnagrafe.DataImmissioneGiuridica.ToShortDateString
        Else
            MtxtDataImmissioneGiuridica.Text = ""
        End If
        If DatiAnagrafe.DataImmissioneEconomica > DatiAnagrafe.DataErrata Then
            MtxtDataImmissioneEconomica.Text = DatiAnagrafe.DataImmissioneEconomica.ToShortDateString
        Else
            MtxtDataImmissioneEconomica.Text = ""
        End If
        '=================== opzione tutto contributivo
        If DatiAnagrafe.OpzioneTuttoContributivo Then
            MdiFrmBase.CKTuttoContributivo.Checked = True
        Else
            MdiFrmBase.CKTuttoContributivo.Checked = False
        End If

        ' When the career update fails, the status message says so; the status bar is refreshed
        ' only when it succeeds.
        If AggiornaCarriera() Then
            '=================================================
            MdiFrmBase.AggiornaBarraStato()
            MsgBar("", 0)                   'Pulisce le scritte in basso
        Else
            MsgBar("Carriera Non Aggiornata", 0)
        End If
    End Sub

    '==========================================================
    '** Controlli in ingresso e campi TIPO MASK box senza Mask
    '==========================================================
    Private Sub Controllo_Lascia(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbConiuge.Leave, CmbMeseStipendio.Leave,
        CmbMesePensione.Leave, CmbTipoPensione.Leave, CmbMansione.KeyDown, CmbAnnoStipendio.Leave, CmbAnnoPensione.Leave,
        TxtCognome.Leave, TxtNome.Leave, TxtAltriFam.Leave, TxtFigliMag3.Leave, TxtFigliMin3.Leave, TxtSesso.Leave
        ' Leaving a field turns it blue, and entering one turns it green (next handler), so the
        ' current field stands out.
        sender.backcolor = Color.Blue
    End Sub

    Private Sub Controllo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbConiuge.Enter, CmbMeseStipendio.Enter,
        CmbMesePensione.Enter, CmbTipoPensione.Enter, CmbMansione.KeyDown, CmbAnnoPensione.Enter, CmbAnnoStipendio.Enter,
        TxtCognome.Enter, TxtNome.Enter, TxtAltriFam.Enter, TxtFigliMag3.Enter, TxtFigliMin3.Enter, TxtSesso.Enter,
        MtxtDataNascita.Enter, MtxtDataImmissioneGiuridica.Enter, MtxtDataImmissioneGiuridica.Enter, MtxtDataImmissioneEconomica.Enter
        sender.backcolor = Color.Green
    End Sub
    '==========================================================
    '** Cambiamenti della data : la key control serve per intercettare solo le modifiche consentite
    '==========================================================
    Private Sub CambiaData(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MtxtDataNascita.TextChanged,
        MtxtDataImmissioneEconomica.TextChanged, MtxtDataImmissioneGiuridica.TextChanged
        ' Programmatic text changes are ignored. This also covers the other immission date being
        ' set below, because that box does not have focus when its own handler runs.
        If sender.focused = False Then Exit Sub
        Dim nomecontrollo As String = sender.name
        Dim TestoInserito As String = sender.text
        TestoInserito = TestoInserito.Trim
        Dim Errore As Integer = 0
        ' The pension date is read before the edit; it is not used later in this method.
        Dim DataPensione = DatiAnagrafe.DataPensione
        Try
            If MtxtDataNascita.Focused Then
                ' The birth date is parsed by the record. Success is judged by whether an old-age
                ' pension date could be derived; if not, the record's error text goes to the
                ' status bar and the field turns red.
                DatiAnagrafe.DataNascitaP = TestoInserito
                If DatiAnagrafe.DataPensioneVecchiaia > DatiAnagrafe.DataErrata Then
                Else
                    MdiFrmBase.BarraStato.Panels("BpMessaggio").text = DatiAnagrafe.DatoErrore
                    MdiFrmBase.BpDataPensioneVecchiaia.Text = "Errore"
                    Errore = 1
                End If
            ElseIf MtxtDataImmissioneGiuridica.Focused Then
                DatiAnagrafe.DataImmissioneGiuridicaP = MtxtDataImmissioneGiuridica.Text
                If DatiAnagrafe.DataImmissioneGiuridica > DatiAnagrafe.DataErrata Then
                    ' The economic date may not precede the juridical one. When a new juridical
                    ' date passes the economic date, the economic date is moved to match it, both
                    ' in the record and in its box.
                    If DatiAnagrafe.DataImmissioneEconomica < DatiAnagrafe.DataImmissioneGiuridica Then
                        DatiAnagrafe.DataImmissioneEconomicaP = DatiAnagrafe.DataImmissioneGiuridica.ToShortDateString
                        MtxtDataImmissioneEconomica.Text = DatiAnagrafe.DataImmissioneEconomicaP
                    End If
                End If
                ' The cross-check of the two immission dates runs only when the text reaches ten
                ' characters, so partial typing does not pop up the warning.
                If Len(TestoInserito) = 10 Then
                    If DatiAnagrafe.ControllaEsattezzaDateImmissione() = False Then
                        MsgBox(DatiAnagrafe.DatoErrore, vbCritical, "Attenzione")
                    End If
                End If
            ElseIf MtxtDataImmissioneEconomica.Focused Then
                DatiAnagrafe.DataImmissioneEconomicaP = MtxtDataImmissioneEconomica.Text
                If DatiAnagrafe.DataImmissioneEconomica > DatiAnagrafe.DataErrata Then
                    ' Mirror of the rule above: an economic date set earlier than the juridical
                    ' one pulls the juridical date back to the same day.
                    If DatiAnagrafe.DataImmissioneEconomica < DatiAnagrafe.DataImmissioneGiuridica Then
                        DatiAnagrafe.DataImmissioneGiuridicaP = DatiAnagrafe.DataImmissioneEconomica.ToShortDateString
                        MtxtDataImmissioneGiuridica.Text = DatiAnagrafe.DataImmissioneGiuridicaP
                    End If
                End If
                If Len(TestoInserito) = 10 Then
                    If DatiAnagrafe.ControllaEsattezzaDateImmissione() = False Then
                        MsgBox(DatiAnagrafe.DatoErrore, vbCritical, "Attenzione")
                    End If
                End If
            End If
            MsgBar("", 0)  'Pulisce le scritte in basso
        Catch ex As Exception
            Errore = 1
            MostraErrore(ex, "Immissione data", "")
        End Try
        If Errore = 0 Then
            sender.backcolor = Color.Green
        Else
            sender.backcolor = Color.Red
        End If

        ' The career is recalculated after every handled date keystroke, whether the input was
        ' accepted or not.
        Ricalcola()
    End Sub
    Private Sub LasciaData(sender As System.Object, e As System.EventArgs) Handles MtxtDataNascita.Leave,
        MtxtDataImmissioneEconomica.Leave, MtxtDataImmissioneGiuridica.Leave
        Dim nomecontrollo As String = sender.name
        Dim TestoInserito As String = sender.text
        Dim Errore As Integer = 0
        'Controllo che il formato della data sia una data con le barre
        Dim DataControllo As Date = DateSerial(1930, 1, 1)
        'Controllo che la data non sia superiore alla data di pensione
        Dim DataPensione = DatiAnagrafe.DataPensione
        Try
            ' An exception from the check is treated the same as a failed check: the field turns
            ' red.
            If Not ControllaData(TestoInserito, DataControllo, DataPensione) Then Errore = 1
        Catch ex As Exception
            Errore = 1
            MostraErrore(ex, "Immissione data", "")
        End Try

        If Errore = 0 Then
            ' A valid date is shown in blue, the same colour other fields get when focus leaves
            ' them.
            sender.backcolor = Color.Blue
        Else
            sender.backcolor = Color.Red
        End If


    End Sub
    Private Sub CambiaNomi(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtCognome.TextChanged,
        TxtNome.TextChanged, TxtAltriFam.TextChanged, TxtFigliMag3.TextChanged, TxtFigliMin3.TextChanged
        ' Only typing by the user updates the record; text filled in by AggiornaControlli is not
        ' copied back.
        If sender.focused = False Then Exit Sub
        Dim nomecontrollo As String = sender.name
        Dim TestoInserito As String = sender.text
        Select Case sender.name
            Case "TxtCognome"
                DatiAnagrafe.Cognome = TestoInserito
            Case "TxtNome"
                DatiAnagrafe.Nome = TestoInserito
            Case "TxtAltriFam"
                ' An empty box is stored as zero. The KeyPress filter below limits typed input to
                ' digits, so the conversion receives digits only.
                If TestoInserito > "" Then
                    DatiAnagrafe.NumeroAltriFam = Convert.ToInt16(TestoInserito)
                Else
                    DatiAnagrafe.NumeroAltriFam = 0
                End If

            Case "TxtFigliMag3"
                If TestoInserito > "" Then
                    DatiAnagrafe.NumeroFigliMag3 = Convert.ToInt16(TestoInserito)
                Else
                    DatiAnagrafe.NumeroFigliMag3 = 0
                End If

            Case "TxtFigliMin3"
                If TestoInserito > "" Then
                    DatiAnagrafe.NumeroFigliMin3 = Short.Parse(TestoInserito)
                Else
                    DatiAnagrafe.NumeroFigliMin3 = 0
                End If

        End Select
    End Sub
    ''' <summary>
    ''' Only M or F can be entered. M or F (either case) is stored in upper case; any other key
    ''' toggles the current value, so pressing a different key while the field shows M sets it to F.
    ''' </summary>
    Private Sub TxtSesso_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtSesso.KeyPress
        Dim ValoreDIScambio As String
        Dim XStr As String
        Dim XChr As String
        ValoreDIScambio = TxtSesso.Text.ToUpper
        XChr = e.KeyChar
        XStr = UCase(XChr)
        If XStr = "M" Or XStr = "F" Then
            TxtSesso.Text = XChr.ToUpper
        Else
            If ValoreDIScambio = "M" Then
                TxtSesso.Text = "F"
            Else
                TxtSesso.Text = "M"
            End If
            e.KeyChar = ""
        End If
        ' The record and the career are updated on every key, not when the field is left.
        DatiAnagrafe.Sesso = TxtSesso.Text
        Ricalcola()

    End Sub

    Private Sub CambiaMesi_Anni(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbMesePensione.SelectedIndexChanged, CmbMeseStipendio.SelectedIndexChanged,
               CmbAnnoStipendio.SelectedIndexChanged, CmbAnnoPensione.SelectedIndexChanged
        ' Programmatic selections, such as those from AggiornaControlli or binding, are not
        ' written back to the record.
        If sender.focused = False Then Exit Sub
        Dim Chi = sender.focused
        Dim AnnoWork, MeseWork As String
        ' The focused combo decides which pair changes. Month comes from the list index plus one,
        ' and year from the combo text, so index 8 stores month 9.
        If CmbAnnoPensione.Focused Or CmbMesePensione.Focused Then
            AnnoWork = CmbAnnoPensione.Text
            MeseWork = CmbMesePensione.SelectedIndex + 1
            DatiAnagrafe.AnnoPensione(True) = AnnoWork
            DatiAnagrafe.MesePensione(True) = MeseWork
        ElseIf CmbAnnoStipendio.Focused Or CmbMeseStipendio.Focused Then
            AnnoWork = CmbAnnoStipendio.Text
            MeseWork = CmbMeseStipendio.SelectedIndex + 1
            DatiAnagrafe.MeseCalcoloStipendio = MeseWork
            DatiAnagrafe.AnnoCalcoloStipendio = AnnoWork
        End If
        Ricalcola()
    End Sub
    Private Sub TxtFigliMag3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtFigliMag3.KeyPress, TxtFigliMin3.KeyPress, TxtAltriFam.KeyPress
        ' Digit codes 48 to 57 pass, along with codes 8 (backspace) and 24. Any other key is
        ' replaced with character code 0.
        Dim CodiceTasto As Short
        CodiceTasto = Asc(e.KeyChar)
        If CodiceTasto < 48 And CodiceTasto <> 24 And CodiceTasto <> 8 Then
            CodiceTasto = 0
        ElseIf CodiceTasto > 57 Then
            CodiceTasto = 0
        End If
        ' A zero cannot be the first character, so the counts never gain a leading zero.
        If e.KeyChar = "0" And sender.text.Length = 0 Then
            CodiceTasto = 0
        End If
        e.KeyChar = Chr(CodiceTasto)
    End Sub

    Private Sub CmbTipoMansione_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbMansione.SelectedIndexChanged
        Try
            Dim CodiceMansione As Integer = CmbMansione.SelectedValue
            ' These codes switch the main window to the other-administration label and disable the
            ' school-career commands; all other codes enable them. This part runs even when the
            ' selection was set by code, so the main window follows the loaded record.
            Select Case CodiceMansione
                Case 13, 14, 30 To 32
                    MdiFrmBase.EtiSettore.Text = "Altra Amm."
                    MdiFrmBase.CmdUtiliStipendi.Enabled = False
                    MdiFrmBase.CmdRicostruzioneCarriera.Enabled = False
                    MdiFrmBase.CmdInquadro96.Enabled = False
                    MdiFrmBase.CmdTemporizzazione.Enabled = False
                Case Else
                    MdiFrmBase.EtiSettore.Text = "Dip. Scuola"
                    MdiFrmBase.CmdUtiliStipendi.Enabled = True
                    MdiFrmBase.CmdRicostruzioneCarriera.Enabled = True
                    MdiFrmBase.CmdInquadro96.Enabled = True
                    MdiFrmBase.CmdTemporizzazione.Enabled = True

            End Select
            ' From here on, only a selection made by the user is written to the record.
            If sender.focused = False Then Exit Sub
            Select Case CodiceMansione
                Case 13, 14, 30 To 32
                    ' These codes are written through CodiceMansione(False), all others through
                    ' CodiceMansione(True). The combo is then checked against
                    ' CodiceMansione(True), and on a mismatch the user is warned and the chosen
                    ' value is selected again.
                    DatiAnagrafe.CodiceMansione(False) = CodiceMansione
                Case Else
                    DatiAnagrafe.CodiceMansione(True) = CodiceMansione
            End Select
            If CmbMansione.SelectedValue <> DatiAnagrafe.CodiceMansione(True) Then
                MsgBox("Errore nella mansione", vbCritical, "Attenzione")
                CmbMansione.SelectedValue = CodiceMansione
            End If
            Ricalcola()
        Catch ex As Exception

        End Try

    End Sub
    Private Sub CmbConiuge_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles CmbConiuge.SelectedIndexChanged
        If sender.focused = False Then Exit Sub
        ' The index is stored as the value; AggiornaControlli sets it back as an index.
        DatiAnagrafe.DatoConiuge = CmbConiuge.SelectedIndex
    End Sub
    ''' <summary>
    ''' A double-click on the region name opens the region selection dialog, modally.
    ''' </summary>
    Private Sub EtiNomeRegione_Click(sender As Object, e As EventArgs) Handles EtiNomeRegione.DoubleClick
        FrmScegliRegione.ShowDialog()
    End Sub
    Private Sub CmbTipoPensione_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles CmbTipoPensione.SelectedIndexChanged
        If sender.focused = False Then Exit Sub
        ' Both the code (value member) and the displayed cause text are stored, so the record
        ' keeps the readable name with the code.
        DatiAnagrafe.CodiceTipoPensione = sender.SelectedValue
        DatiAnagrafe.NomeTipoPensione = sender.text

    End Sub
    ''' <summary>
    ''' Recomputes the career from the current record and refreshes the main status bar. Unlike
    ''' AggiornaControlli, it refreshes the status bar whether or not the update succeeds.
    ''' </summary>
    Private Sub Ricalcola()
        If AggiornaCarriera() Then
            '=================================================
            MsgBar("", 0)
            '=================================================
        Else
            MsgBar("Carriera Non Aggiornata", 0)
        End If
        MdiFrmBase.AggiornaBarraStato()


    End Sub
    Private Sub AggiornaCaselleTesto(Optional AggiornaPunto1 As Boolean = True)
    End Sub

End Class
