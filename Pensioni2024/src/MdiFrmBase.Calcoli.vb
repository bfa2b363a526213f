' Validation, option switches, XML exports, the calculation run and the status bar of the main MDI
' form. Every handler here reads or writes the shared VbAvvioPensione.DatiAnagrafe record, so the
' flags set by the check boxes are what the validation functions and CalcolaStipPensTFR later see.
' CalcolaStipPensTFR runs its steps in a fixed order: career, salary summaries, current salary,
' TFS, TFR, their IRPEF and finally the pension, advancing ProgressCalcola as it goes.
' AggiornaBarraStato and the export menus then show or save what those steps left in
' VbAvvioPensione's datasets and date objects.
Partial Public Class MdiFrmBase
   Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks run one after another and the first failing one shows a critical message box and
    ''' returns False, so the user sees one problem at a time; the body does not touch
    ''' FlagControlli.
    ''' </summary>
    Public Function ControllaSePossibileMemorizza(Optional ByRef FlagControlli As Integer = 0) As Boolean

        'effettua una serie di controlli base per vedere se i dati possono essere memorizzati


        'data di nascita controlli generali
        If IsDate(VbAvvioPensione.DatiAnagrafe.DataNascita) = False Or VbAvvioPensione.DatiAnagrafe.DataNascita <= DateSerial(1900, 1, 1) Then
            MsgBox("Dati incompleti: data di nascita necessaria, impossibile memorizzare", MsgBoxStyle.Critical, "Attenzione")
            ControllaSePossibileMemorizza = False
            Exit Function
        End If

        'sesso
        If VbAvvioPensione.DatiAnagrafe.Sesso = "" Then
            MsgBox("Dati incompleti: manca il sesso, impossibile memorizzare", MsgBoxStyle.Critical, "Attenzione")
            ControllaSePossibileMemorizza = False
            Exit Function
        End If


        'Data di pensionamento (solo se la stessa cartella è per i calcoli della pensione)
        If IsDate(VbAvvioPensione.DatiAnagrafe.DataPensione) And VbAvvioPensione.DatiAnagrafe.DataPensione <= DateSerial(1950, 1, 1) Then
            MsgBox("Dati incompleti: la data di pensionamento sembra errata, impossibile memorizzare", MsgBoxStyle.Critical, "Attenzione")
            ControllaSePossibileMemorizza = False
            Exit Function
        End If

        If IsDate(VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica) And VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica <= DateSerial(1950, 1, 1) Then
            MsgBox("Dati incompleti: la data immissione giuridica sembra errata, impossibile memorizzare", MsgBoxStyle.Critical, "Attenzione")
            ControllaSePossibileMemorizza = False
            Exit Function
        End If

        If IsDate(VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica) And VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica <= DateSerial(1950, 1, 1) Then
            MsgBox("Dati incompleti: la data immissione ecnonomica sembra errata, impossibile memorizzare", MsgBoxStyle.Critical, "Attenzione")
            ControllaSePossibileMemorizza = False
            Exit Function
        End If

        ' An empty pension type code blocks saving; reaching the end means all six checks passed.
        If VbAvvioPensione.DatiAnagrafe.CodiceTipoPensione = "" Then
            MsgBox("Dati incompleti: definire il tipo di pensione, impossibile memorizzare", MsgBoxStyle.Critical, "Attenzione")
            ControllaSePossibileMemorizza = False
            Exit Function
        End If

        ControllaSePossibileMemorizza = True

    End Function


    Private Sub CKTuttoContributivo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CKTuttoContributivo.CheckedChanged

        ' Reacting only while the box has focus keeps programmatic changes, such as CkQuota103
        ' clearing it, from reopening the dialog or rewriting the labels.
        If sender.focused = False Then Exit Sub

        If sender.Checked = False Then
            EtiSpiega96.Text = ""
            ' Unchecking restores the contributivo start date in FrmTabellaSup and takes the
            ' neutral colour from CmdRicostruzioneCarriera.
            CKTuttoContributivo.Text = "Tutto Contrib. N"

            VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo = False

            FrmTabellaSup.EtiDataContributivo.Text = VbAvvioPensione.DatiAnagrafe.DataInizioContributivo
            FrmTabellaSup.EtiEtaMesiPensione.Text = ""
            CKTuttoContributivo.BackColor = CmdRicostruzioneCarriera.BackColor


        ElseIf sender.Checked = True Then
            ' The options dialog opens modally first, and the flag below is set however the dialog
            ' is closed.
            FrmOpzioneTuttoContributivo.ShowDialog()


            EtiSpiega96.Text = "Il tipo calcolo della pensione è tutto contributivo, necessari gli stipendi prima del 1995: dal 1992 al 1995"
            CKTuttoContributivo.Text = "Tutto Contrib. S"
            VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo = True
            ' "C" in FrmTabellaSup's age label marks all-contributivo mode while its date label is
            ' emptied.
            FrmTabellaSup.EtiEtaMesiPensione.Text = "C"
            FrmTabellaSup.EtiDataContributivo.Text = ""

            CKTuttoContributivo.BackColor = System.Drawing.Color.LightGreen
        End If

    End Sub

    Private Sub CkQuota103_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CkQuota103.CheckedChanged

        ' No focus guard here, so the flag follows the box on every change, programmatic ones
        ' included.
        VbAvvioPensione.DatiAnagrafe.OpzioneQuota103 = CkQuota103.Checked

        If CkQuota103.Checked = True Then
            ' Choosing Quota 103 turns the all-contributivo option off; the handler of that box
            ' returns early because it lacks focus, so these lines repeat its reset themselves.
            CKTuttoContributivo.Checked = False
            VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo = False
            FrmTabellaSup.EtiDataContributivo.Text = VbAvvioPensione.DatiAnagrafe.DataInizioContributivo
            FrmTabellaSup.EtiEtaMesiPensione.Text = ""
            CKTuttoContributivo.BackColor = CmdRicostruzioneCarriera.BackColor
            CkQuota103.BackColor = System.Drawing.Color.LightGreen
            ' The explanation depends on the retirement date: one in 2024 or later gives the
            ' contributivo text, an earlier one gives the five-times-minimum limit text.
            If VbAvvioPensione.DatiAnagrafe.DataPensione >= #1/1/2024# Then
                EtiSpiega96.Text = "Nei calcoli si farà riferimento alla quota 103 - La pensione sarà calcolata con il metodo contributivo"

            Else
                EtiSpiega96.Text = "Nei calcoli si farà riferimento alla quota 103 - La pensione dovrà essere inferiore a 5 volte la pensione minima"

            End If

        Else
            CkQuota103.BackColor = CmdRicostruzioneCarriera.BackColor
            EtiSpiega96.Text = ""
            VbAvvioPensione.DatiAnagrafe.OpzioneQuota103 = False

        End If

    End Sub


    ' Not wired: the switch is handled by CkEmolumento_CheckedChanged, and this older handler
    ' would disable "Utili Pensione" from the start, the box being checked in the designer.
    Private Sub CkEmolumenti_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Using emolumenti disables both "Utili" buttons; unchecking re-enables them and clears
        ' the explanation.
        If CkEmolumenti.Checked = True Then
            VbAvvioPensione.DatiAnagrafe.FlagUsaEmolumenti = True
            EtiSpiega96.Text = "Nei calcoli si utilizzano gli emolumenti presenti"
            CmdUtiliPensione.Enabled = False
            CmdUtiliStipendi.Enabled = False

        Else
            VbAvvioPensione.DatiAnagrafe.FlagUsaEmolumenti = False
            EtiSpiega96.Text = ""
            CmdUtiliPensione.Enabled = True
            CmdUtiliStipendi.Enabled = True

        End If

    End Sub

    Private Sub Ck18_100_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ck18_100.CheckedChanged

        ' Same focus guard as the all-contributivo box, so only a user click changes
        ' Flag18_Contributivo.
        If sender.focused = False Then Exit Sub

        If sender.Checked = False Then
            ' Both states show a text, since leaving the 18% out is itself a choice worth stating.
            EtiSpiega96.Text = "Non Considera il 18% nel contributivo "
            VbAvvioPensione.DatiAnagrafe.Flag18_Contributivo = False

        ElseIf sender.Checked = True Then

            EtiSpiega96.Text = "Considera il 18% nel contributivo "
            VbAvvioPensione.DatiAnagrafe.Flag18_Contributivo = True
        End If

    End Sub


    Private Sub CmdAPE_Click(sender As Object, e As EventArgs) Handles CmdAPE.Click


        ' Only checks that the birth date lies strictly between 1 Jan 1940 and today; a valid date
        ' produces no message.
        If VbAvvioPensione.DatiAnagrafe.DataNascita > DateSerial(1940, 1, 1) And VbAvvioPensione.DatiAnagrafe.DataNascita < Date.Today Then

        Else
            MsgBox("La Data di Nascita  sembra errata", MsgBoxStyle.Critical, "Attenzione")

        End If

    End Sub

    ''' <summary>
    ''' One handler serves two menu items and tells them apart by the sender's name.
    ''' </summary>
    Private Sub MnuEsportaDatiCalcolati_Click(sender As System.Object, e As System.EventArgs) Handles MnuEsportaDatiCalcolati.Click, MnuEsportaCalcoli.Click

        'salva il Dataset DsCalcoli e ne crea un file xml in diversi modi...
        Dim ves As Boolean

        ' Going through the short date string leaves d at midnight, so ToOADate gives a whole day
        ' number such as 45306 and the file name has no fraction or extension; a second export on
        ' the same day writes to the same name.
        Dim d As Date = Today.ToShortDateString
        Dim Nome As String = "DatiCalcolati_" & d.ToOADate.ToString
        Dim appoggio As String = VbAvvioPensione.CartellaArchivi

        ' When TrovaCartellaPerArchivi returns False nothing is written.
        ves = TrovaCartellaPerArchivi(appoggio, "")

        If ves = False Then
            MsgBox("Salvataggio NON effettuato")
            Exit Sub
        End If

        Try
            ' "MnuEsportaDatiCalcolati" writes only the DatiCalcolati table, "MnuEsportaCalcoli"
            ' the whole DsCalcoli dataset.
            If sender.name = "MnuEsportaDatiCalcolati" Then
                Dim Percorso As String = appoggio & "\DatiCalcolati_" & d.ToOADate.ToString
                VbAvvioPensione.DsCalcoli.DatiCalcolati.WriteXml(Percorso)

            ElseIf sender.name = "MnuEsportaCalcoli" Then
                Dim Percorso As String = appoggio & "\Calcoli_" & d.ToOADate.ToString
                VbAvvioPensione.DsCalcoli.WriteXml(Percorso)
            End If

        Catch ex As Exception
            MostraErrore(ex, "Salva in XML", "")
        End Try

    End Sub

    ''' <summary>
    ''' Same folder and day-number naming as the calculations export, applied to the whole
    ''' DsPensione dataset.
    ''' </summary>
    Private Sub MnuEsportaTabellePensione_Click(sender As Object, e As EventArgs) Handles MnuEsportaTabellePensione.Click

        'salva il Dataset DsPensione e ne crea un file xml in diversi modi...
        Dim ves As Boolean

        Dim d As Date = Today.ToShortDateString
        Dim Nome As String = "TabellePensione_" & d.ToOADate.ToString
        Dim appoggio As String = VbAvvioPensione.CartellaArchivi

        ves = TrovaCartellaPerArchivi(appoggio, "")

        If ves = False Then
            MsgBox("Salvataggio NON effettuato")
            Exit Sub
        End If

        Try

            Dim Percorso As String = appoggio & "\TabellePensione_" & d.ToOADate.ToString
            VbAvvioPensione.DsPensione.WriteXml(Percorso)
        Catch ex As Exception
            MostraErrore(ex, "Salva in XML", "")
        End Try

    End Sub

    Private Sub CmdEmolStipendi_Click(sender As Object, e As EventArgs) Handles CmdEmolStipendi.Click

        ' The Tag cycles "1" to "2" to "3" and back to "1", and any other value, an empty Tag
        ' included, lands on "1"; the caption names the state just entered, and a disabled button
        ' is painted LightGray while an enabled one copies CmdUtiliPensione's colour.
        If sender.tag = "1" Then
            sender.tag = "2"
            sender.text = "Emolumenti e Stipendi"
            CmdUtiliStipendi.Enabled = True
            CmdUtiliStipendi.BackColor = CmdUtiliPensione.BackColor
            CmdEmolumenti.Enabled = True
            CmdEmolumenti.BackColor = CmdUtiliPensione.BackColor

        ElseIf sender.tag = "2" Then
            sender.tag = "3"
            sender.text = "Solo Emolumenti"
            CmdUtiliStipendi.Enabled = False
            CmdUtiliStipendi.BackColor = Color.LightGray
            CmdEmolumenti.Enabled = True
            CmdEmolumenti.BackColor = CmdUtiliPensione.BackColor

        Else
            sender.tag = "1"
            sender.text = "Solo Stipendi"
            CmdEmolumenti.Enabled = False
            CmdEmolumenti.BackColor = Color.LightGray
            CmdUtiliStipendi.Enabled = True
            CmdUtiliStipendi.BackColor = CmdUtiliPensione.BackColor

        End If

    End Sub

    Private Sub CmdAltrePensioni_Click(sender As Object, e As EventArgs)

        ' Only the button named "CmdAltrePensioni" shows TlpAltraAmministrazione; any other sender
        ' shows TlpScuola instead.
        If sender.name = "CmdAltrePensioni" Then
            TlpAltraAmministrazione.Visible = True
            TlpScuola.Visible = False

        Else
            TlpAltraAmministrazione.Visible = False
            TlpScuola.Visible = True

        End If

    End Sub


    ''' <summary>
    ''' Unlike ControllaSePossibileMemorizza, both immissione dates are required here even when
    ''' unset, and the surname is checked first.
    ''' </summary>
    Private Function ControllaValiditaValori() As Boolean

        If VbAvvioPensione.DatiAnagrafe.Cognome = "" Then
            MsgBox("Necessario Fornire il Cognome", MsgBoxStyle.Critical, "Attenzione")
            ControllaValiditaValori = False
            Exit Function
        End If
        If VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica <= DateSerial(1950, 1, 1) Then
            MsgBox("La data di Immissione Giuridica è errata oppure è nulla", MsgBoxStyle.Critical, "Attenzione")
            ControllaValiditaValori = False
            Exit Function
        End If

        If VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica <= DateSerial(1950, 1, 1) Then
            MsgBox("La data di Immissione economica è errata oppure è nulla", MsgBoxStyle.Critical, "Attenzione")
            ControllaValiditaValori = False
            Exit Function
        End If

        ' This default is written only after the three checks pass, so a failing call leaves
        ' CodiceDipende unchanged.
        If VbAvvioPensione.DatiAnagrafe.CodiceDipende = "" Then
            VbAvvioPensione.DatiAnagrafe.CodiceDipende = "NESSUNO"
        End If

        ControllaValiditaValori = True

    End Function

    Friend Sub CalcolaStipPensTFR()

        ' Error 424 (object required) is reported and the run stops there, since a missing
        ' object cannot appear by retrying. Any other error is reported and the
        ' failing statement is skipped, so later steps still run.
        On Error GoTo ErroreFunz

        ' The three date checks and the emolumenti check run before the progress bar is touched,
        ' so a rejected run leaves it as it was.
        If DateSerial(1950, 1, 1) > VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica Then
            MsgBox("Errore: La data di immissione in ruolo sembra errata, impossibile fare i calcoli", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If

        ' DataErrata is the sentinel for an unusable date; AggiornaBarraStato uses it the same
        ' way.
        If VbAvvioPensione.DatiAnagrafe.DataPensione = DataErrata Then
            MsgBox("Errore: La data di pensionamaneto sembra errata, impossibile fare i calcoli", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If

        If VbAvvioPensione.DatiAnagrafe.DataNascita < DateSerial(1920, 1, 1) Then
            MsgBox("ERRORE: La data di nascita sembra errata - Impossibile fare i calcoli ", MsgBoxStyle.Exclamation, "Attenzione")
            Exit Sub
        End If

        ' With emolumenti mode on and ControllaPresenzaEmulomenti returning False, the run stops
        ' before any step.
        If VbAvvioPensione.DatiAnagrafe.FlagUsaEmolumenti = True And ControllaPresenzaEmulomenti() = False Then
            MsgBox("ERRORE: Selezionato 'Uso emolumenti'" & vbCrLf & _
                        "Non è stato inserito alcun dato " & vbCrLf & _
                        "Impossibile fare i calcoli ", MsgBoxStyle.Exclamation, "Attenzione")
            Exit Sub
        End If

        ' The nine increments below take the bar from 1 to 10, and it is set back to 1 at the end.
        ProgressCalcola.Maximum = 11
        ProgressCalcola.Minimum = 1
        ProgressCalcola.Value = 1

        ' A failed career update stops the run before any summary is built.
        If Not VbCarriera.AggiornaCarriera Then
            MsgBox("La Carriera non è stata aggiornata, nessun calcolo effettuato", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If


        ProgressCalcola.Value += 1
        ProgressCalcola.Value += 1

        VBGenerali.MsgBar("Calcolo DsRiepilogo_RiepilogoStipendi", 1)
        ' The salary summaries run in order: career salaries, monthly salaries (from emolumenti or
        ' from salaries, per FlagUsaEmolumenti), then yearly salaries; any failure stops the whole
        ' run.
        If Not VbCalcoli_DatasetRiepilogo.CalcolaRiepilogo_StipendiCarriera Then
            MsgBox("Gli stipendi non sono stati aggiornati, nessun calcolo effettuato", MsgBoxStyle.Critical, "Attenzione Calcolo Riepilogo Stipendi Da 92")
            Exit Sub
        End If

        ProgressCalcola.Value += 1
        If VbAvvioPensione.DatiAnagrafe.FlagUsaEmolumenti = True Then
            VBGenerali.MsgBar("Calcolo tutti gli stipendi mensili", 1)
            If Not VbCalcoli_DatasetRiepilogo.CalcolaRiepilogo_StipendiMensiliDaEmolumenti Then
                MsgBox("Gli stipendi mensili non sono stati aggiornati, nessun calcolo effettuato", MsgBoxStyle.Critical, "Attenzione")
                Exit Sub
            End If

        Else
            VBGenerali.MsgBar("Calcolo DsRiepilogo_StipendiMensili", 1)
            If Not VbCalcoli_DatasetRiepilogo.CalcolaRiepilogo_StipendiMensili Then
                MsgBox("Gli stipendi mensili non sono stati aggiornati, nessun calcolo effettuato", MsgBoxStyle.Critical, "Attenzione")
                Exit Sub
            End If
        End If

        ProgressCalcola.Value += 1
        VBGenerali.MsgBar("Calcolo tutti gli stipendi per anno", 1)

        If Not VbCalcoli_DatasetRiepilogo.CalcolaRiepilogo_StipendiPerAnno Then
            MsgBox("Gli stipendi per anno non sono stati aggiornati, nessun calcolo effettuato", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If


        ProgressCalcola.Value += 1

        VBGenerali.MsgBar("Calcolo lo stipendio del mese corrente", 1)

        ' A failed current-month salary only warns and the run goes on to the severance steps.
        If Not VBCalcoli.CalcolaStipendio() Then
            MsgBox("Stipendio Mensile non calcolato", MsgBoxStyle.Critical, "Attenzione")

        End If


        ProgressCalcola.Value += 1

        VBGenerali.MsgBar("Calcolo buonuscita", 1)


        ' A TFS failure is noted in the message bar only when FlagCalcolaBuonuscita is below 2; on
        ' success the result is copied into DsResoconti.TFS.
        If Not VbAvvioPensione.CAV_TFS_TFR.CalcolaTFS_Riepilogo Then
            If VbAvvioPensione.FlagCalcolaBuonuscita < 2 Then

                VBGenerali.MsgBar("TFS non calcolato", 0)
            End If
        Else
            VbAvvioPensione.CAV_TFS_TFR.AggiornaTabellaTFS(VbAvvioPensione.DsResoconti.TFS)

        End If

        ProgressCalcola.Value += 1

        VBGenerali.MsgBar("Calcola il TFR", 1)

        ' A TFR failure is only noted in the bar, while a failure to store a computed TFR raises a
        ' message box.
        If Not VbAvvioPensione.CAV_TFS_TFR.CalcolaIlTFR() Then

            VBGenerali.MsgBar("TFR non calcolato", 0)
        Else
            If Not VbAvvioPensione.CAV_TFS_TFR.AggiornaTabellaTFR(VbAvvioPensione.DsResoconti.TFR) Then
                MsgBox("TFR non memorizzato", MsgBoxStyle.Critical, "Attenzione")

            End If


        End If

        ProgressCalcola.Value += 1

        VBGenerali.MsgBar("Calcola irpef su TFS - TFR", 1)

        ' A failed IRPEF step clears FlagCalcolaBuonuscita, yet the combined TFS_TFR table is
        ' refreshed either way.
        If Not VbAvvioPensione.CAV_TFS_TFR.CalcoloIrpefTFRBuonuscita() Then


            MsgBox("Irpef Su TFS  e/o TFR non calcolato", MsgBoxStyle.Critical, "Attenzione")
            VbAvvioPensione.FlagCalcolaBuonuscita = 0

        End If

        VbAvvioPensione.CAV_TFS_TFR.AggiornaTabellaTFRTFS(VbAvvioPensione.DsResoconti.TFS_TFR)


        ProgressCalcola.Value += 1

        VBGenerali.MsgBar("Calcolo della pensione", 1)

        ' A failed pension calculation clears FlagCalcolaPensione; on success the career view is
        ' sorted by DataCorrente and the result is sanity-checked.
        If Not VbAvvioPensione.CAV_CalcoloPensione.Calcolo_Pensione_Normale() Then

            MsgBox("Pensione non calcolata", MsgBoxStyle.Critical, "Attenzione")
            VbAvvioPensione.FlagCalcolaPensione = 0

        Else
            VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Sort = "DataCorrente"

            VBGenerali.MsgBar("Controllo Risultati", 1)
            ' The net monthly pension is compared with the StipendioNetto of the first
            ' StipendioMese row: with a net salary of 1,500, any pension above 3,000 triggers the
            ' warning.
            If VbAvvioPensione.CAV_CalcoloPensione.ImpPensioneNettaMensile > 2 * VbAvvioPensione.DsCalcoli.StipendioMese(0).Item("StipendioNetto") Then
                MsgBox("La pensione sembra alta, i risultati potrebbero essere errati", MsgBoxStyle.Critical, "Attenzione")

                'Se la pensione risulta maggiore al doppio dello stipendio allora Avvisa di controllare...

            End If

        End If


        ProgressCalcola.Value = 1

        VBGenerali.MsgBar("", 0)
        ' Keeps the normal path from falling into the error handler below.
        Exit Sub

ErroreFunz:

        Select Case Err.Number
            Case 424
                ShowError()
                Exit Sub
        End Select

        ShowError()
        Resume Next

    End Sub

    Friend Sub AggiornaBarraStato()

        ' Each date panel shows its date only when it is later than DataErrata; otherwise only the
        ' prefix remains.
        BarraStato.Panels("BpTFS_TFR").Text = VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR.Spiega

        If VbAvvioPensione.CAV_DatePensionamento.DataPensioneVecchiaia > DataErrata Then
            BarraStato.Panels("BpDataPensioneVecchiaia").Text = "V - " & Trim(VbAvvioPensione.CAV_DatePensionamento.DataPensioneVecchiaia.ToShortDateString)

        Else
            BarraStato.Panels("BpDataPensioneVecchiaia").Text = "V - "
        End If

        If VbAvvioPensione.CAV_DatePensionamento.DataPensioneAnticipata > DataErrata Then
            BarraStato.Panels("BpDataPensioneAnticipata").Text = "A - " & Trim(VbAvvioPensione.CAV_DatePensionamento.DataPensioneAnticipata.ToShortDateString)

        Else
            BarraStato.Panels("BpDataPensioneAnticipata").Text = "A - "
        End If

        ' One panel is shared by three quotas with a fixed priority: Q100 before Q102 before Q103,
        ' so if only the Quota 102 and 103 dates are valid it shows "Q102 - " with the 102 date.
        If VbAvvioPensione.CAV_DatePensionamento.DataPensioneQuota100 > DataErrata Then
            BarraStato.Panels("BpDataPensioneQuota100").Text = "Q100 - " & Trim(VbAvvioPensione.CAV_DatePensionamento.DataPensioneQuota100.ToShortDateString)

        ElseIf VbAvvioPensione.CAV_DatePensionamento.DataPensioneQuota102 > DataErrata Then
            BarraStato.Panels("BpDataPensioneQuota100").Text = "Q102 - " & Trim(VbAvvioPensione.CAV_DatePensionamento.DataPensioneQuota102.ToShortDateString)

        ElseIf VbAvvioPensione.CAV_DatePensionamento.DataPensioneQuota103 > DataErrata Then
            BarraStato.Panels("BpDataPensioneQuota100").Text = "Q103 - " & Trim(VbAvvioPensione.CAV_DatePensionamento.DataPensioneQuota103.ToShortDateString)
        Else
            BarraStato.Panels("BpDataPensioneQuota100").Text = "Q - "
        End If

    End Sub

    Private Sub StampaGriglia_Click(sender As Object, e As EventArgs)


        Dim Anteprima As New ClsPrintPreviewDialogSelectPrinter


        With StampaTabella
            ' StampaTabella starts from DocumentoCampione's printer and page settings, then
            ' switches to landscape with 15 and 40 margins, in hundredths of an inch.
            .PrinterSettings = DocumentoCampione.PrinterSettings
            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings

            .DefaultPageSettings.Landscape = True

            .DefaultPageSettings.Margins.Left = 15
            .DefaultPageSettings.Margins.Right = 15
            .DefaultPageSettings.Margins.Top = 40
            .DefaultPageSettings.Margins.Bottom = 40
            .DocumentName = "Stampa Corpo Dati Griglia"
        End With

        ' The preview dialog is modal, so printing happens from within it before this handler
        ' returns.
        Anteprima.Document = StampaTabella

        Anteprima.ShowDialog()

    End Sub

End Class
