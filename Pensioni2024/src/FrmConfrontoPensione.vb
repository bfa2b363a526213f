''' <summary>
''' Builds a year-by-year table comparing the net pension computed normally with the net pension
''' computed with the all-contributory option, and shows it in a grid that can be printed. The
''' calculate button fixes the end year and limits, then CalcolaConfronto steps the shared pension
''' year in VbAvvioPensione.DatiAnagrafe forward. For each year it runs the normal calculation and
''' then CalcolaConfrontoPens_Pens with the option switched on, reading the net pension from
''' DsPensione after each run. The saved salary and pension year and month are restored afterwards.
''' TabellaPrev is created once at load and reused by the grid, the calculation and the print
''' handler.
''' </summary>
Public Class FrmConfrontoPensione

    Private TabellaPrev As DataTable
    Private StampaConfronto As New Drawing.Printing.PrintDocument
    Private EtaCor As Integer = 0
    Private AnniPosseduti As Integer = 0

    ''' <summary>
    ''' The table has to exist before the grid is bound to it. With AutoGenerateColumns off, only
    ''' the columns already defined on the grid are shown.
    ''' </summary>
    Private Sub FrmPrevisioni_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        CreaTabella()
        GrdDatiFuturi.AutoGenerateColumns = False
        GrdDatiFuturi.DataSource = TabellaPrev
        EtiSpiegazione.Text = "Attenzione gli importi sono indicativi." & vbCrLf & "Essi sono calcolati facendo riferimento alla situazione della data iniziale."
    End Sub


    Private Sub CmdChiudi_Click(sender As System.Object, e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The year range runs from the calculation date's year up to the earlier of the early and
    ''' old-age pension years. EtaMax and AnniPensionemax also stop the loop early. Both buttons
    ''' stay disabled while the loop runs so it cannot be started twice or printed half-filled.
    ''' </summary>
    Private Sub CmdCalcola_Click() Handles CmdCalcola.Click
        Try
            CmdCalcola.Enabled = False
            CmdStampa.Enabled = False
            Dim EtaMax As Integer = 70
            Dim AnniPensionemax As Integer = 45

            Dim AppTuttoContributivo As Boolean = VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo
            Dim AnnoAttuale As Integer = VbAvvioPensione.DatiAnagrafe.DataCalcoloPensione.Year
            Dim AnnoFinale As Integer = VbAvvioPensione.DatiAnagrafe.C_DatePensionamento.DataPensioneVecchiaia.Year
            If VbAvvioPensione.DatiAnagrafe.C_DatePensionamento.DataPensioneAnticipata < VbAvvioPensione.DatiAnagrafe.C_DatePensionamento.DataPensioneVecchiaia Then
                AnnoFinale = VbAvvioPensione.DatiAnagrafe.C_DatePensionamento.DataPensioneAnticipata.Year
            End If


            Cursor = Cursors.WaitCursor

            ' The table is cleared rather than recreated, so the grid's DataSource binding stays
            ' valid between runs.
            TabellaPrev.Clear()

            CalcolaConfronto(TabellaPrev, AnnoAttuale, AnnoFinale, EtaMax, AnniPensionemax, False)

            ' CalcolaConfronto sets OpzioneTuttoContributivo to False and True on every iteration,
            ' so the user's own choice is put back here.
            VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo = AppTuttoContributivo

        Catch ex As Exception
            MostraErrore(ex, 0, "")
        Finally
            CmdCalcola.Enabled = True
            CmdStampa.Enabled = True
            Cursor = Cursors.Arrow
        End Try
    End Sub

    Private Sub CmdStampa_Click(sender As System.Object, e As System.EventArgs) Handles CmdStampa.Click

        ' The sender is read late-bound. Printing goes ahead only when the button reports focus.
        If sender.focused = False Then
            Exit Sub
        End If
        If VbAvvioPensione.ProPro.UtenteRegistrato = False Then
        End If

        If TabellaPrev.Rows.Count <= 0 Then
            MsgBox("Errore: Nessun dato in memoria", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If


        Dim PrintPrev As New ClsPrintPreviewDialogSelectPrinter

        With StampaConfronto
            .PrinterSettings = DocumentoCampione.PrinterSettings
            ' The sample page settings are cloned so that forcing portrait below does not change
            ' DocumentoCampione itself.
            .DefaultPageSettings = CType(DocumentoCampione.DefaultPageSettings.Clone(), Drawing.Printing.PageSettings)
            .DefaultPageSettings.Landscape = False
            .DocumentName = VbAvvioPensione.DatiAnagrafe.Cognome & " " & VbAvvioPensione.DatiAnagrafe.Nome & "     - Confronto Pensioni"
            ' Removing the handler before adding it keeps repeated print clicks from attaching
            ' StampaConfronto_StampaPagina more than once, which would run it several times per
            ' page.
            RemoveHandler StampaConfronto.PrintPage, AddressOf StampaConfronto_StampaPagina
            AddHandler StampaConfronto.PrintPage, AddressOf StampaConfronto_StampaPagina

        End With
        PrintPrev.Document = StampaConfronto
        PrintPrev.ShowDialog()
        PrintPrev.Dispose()


        Exit Sub

    End Sub


    ''' <summary>
    ''' Builds the column layout in row 0 of DatiStampaIntestazione, then prints the report heading,
    ''' the table body and the closing note, and finally the heading entries. Everything is laid out
    ''' on one page call with RigaDati starting at 0.
    ''' </summary>
    Private Sub StampaConfronto_StampaPagina(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim CorR As Integer = 0
        Dim TotR As Integer = TabellaPrev.Rows.Count


        StampaConfronto.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
        e.PageSettings.PrinterSettings = StampaConfronto.PrinterSettings


        Dim Colonne As Integer = 9
        ' The extra 5 rows give the layout array spare room beyond one row per table record.
        Dim Righe As Integer = TabellaPrev.Rows.Count + 5

        Dim DatiStampaIntestazione0(7) As TipoDatiStampa
        Dim DatiStampaIntestazione(Righe, Colonne) As TipoDatiStampa
        Dim Intestazione(35) As TipoDatiStampa

        Dim RigaDati As Integer = 0

        ' Row 0 of the layout holds each column's table field name, caption, width and height in
        ' hundredths of an inch, alignment and number format. Amount columns are right-aligned
        ' with a thousands format, and year/age columns are centred.
        For Campo As Integer = 1 To Colonne
            Dim CampoStampa As String = ""
            Dim LarghezzaStampa As Integer = 0
            Dim Testo As String = ""
            Dim Allineamento As New Drawing.StringFormat
            Dim Formato As String = "####"

            Select Case Campo
                Case 1 '  Anno Pens
                    CampoStampa = "AnnoPensione"
                    LarghezzaStampa = TrasformainCentPollici(15)
                    Testo = "Anno Pens."
                    Allineamento.Alignment = StringAlignment.Center
                Case 2 '  Eta Anni
                    CampoStampa = "Eta"
                    LarghezzaStampa = TrasformainCentPollici(15)
                    Testo = "Età Anni Data Pens."
                    Allineamento.Alignment = StringAlignment.Center
                    Formato = "##"
                Case 3 '  Eta Mesi
                    CampoStampa = "Mesi"
                    LarghezzaStampa = TrasformainCentPollici(15)
                    Testo = "Età Mesi Data Pens."
                    Allineamento.Alignment = StringAlignment.Center
                Case 4 '  Stipendio
                    CampoStampa = "ImpStipendio"
                    LarghezzaStampa = TrasformainCentPollici(25)
                    Testo = "Stipendio"
                    Allineamento.Alignment = StringAlignment.Far
                    Formato = "#,####.#0"
                Case 5 '  Anni Pensione
                    CampoStampa = "AnniPensione"
                    Allineamento.Alignment = StringAlignment.Center
                    LarghezzaStampa = TrasformainCentPollici(15)
                    Testo = "Anni Pens."
                Case 6 '  Mesi Pensione
                    CampoStampa = "MesiPensione"
                    LarghezzaStampa = TrasformainCentPollici(15)
                    Testo = "Mesi Pens."
                    Allineamento.Alignment = StringAlignment.Center
                Case 7 '  Pensione
                    CampoStampa = "ImpPensione"
                    LarghezzaStampa = TrasformainCentPollici(25)
                    Testo = "Pensione Senza Penalizzazione"
                    Allineamento.Alignment = StringAlignment.Far
                    Formato = "#,####.#0"
                Case 8 'Pensione tutto contributivo
                    CampoStampa = "ImpPensioneTuttoContributivo"
                    LarghezzaStampa = TrasformainCentPollici(25)
                    Testo = "Pensione tutto contributivo"
                    Allineamento.Alignment = StringAlignment.Far
                    Formato = "#,####.#0"

            End Select
            DatiStampaIntestazione(0, Campo).Nome = CampoStampa
            DatiStampaIntestazione(0, Campo).Testo = Testo
            DatiStampaIntestazione(0, Campo).Larghezza = LarghezzaStampa
            DatiStampaIntestazione(0, Campo).LarghezzaF = LarghezzaStampa
            DatiStampaIntestazione(0, Campo).Altezza = TrasformainCentPollici(15)
            DatiStampaIntestazione(0, Campo).AllineamentoF = Allineamento.Alignment
            DatiStampaIntestazione(0, Campo).FormatoStampa = Formato

        Next

        ' The body is printed from TabellaPrev through the row 0 layout. Any failure in the
        ' heading, body or note is reported and the page ends without printing the heading entries
        ' below.
        Try
            ' Estraggo i dati da stampare dalla tabella
            StampaInizioReport(Intestazione, "Confronto Importi Pensione", "", e)

            ' Stampo i dati
            StampaCorpoDatiTabelle(DatiStampaIntestazione, TabellaPrev, RigaDati, Righe, e)

            ' Dati per la stampa della nota Bene
            StampaNotaBene(DatiStampaIntestazione0, e)
        Catch ex As Exception
            MostraErrore(ex, "Errore nella stampa", "")
            Exit Sub
        End Try


        ' StampaInizioReport fills Intestazione, and only entries with a non-empty Nome are drawn.
        ' Index 0 is not used by this loop.
        For ICB As Integer = 1 To 35
            If Intestazione(ICB).Nome > "" Then
                StampaTestoCor(Intestazione(ICB), e)
            End If
        Next

    End Sub

    ''' <summary>
    ''' All parameters are ByRef, but only the end year and the two limits are read. The loop itself
    ''' is driven by the shared DatiAnagrafe pension year, starting from its current value. For
    ''' example, AnnoIniziale 2024 and AnnoFinale 2030 give AnniPensione 6, which becomes the
    ''' progress bar maximum. If the end year is not after the start year, the method returns before
    ''' any shared value is changed.
    ''' </summary>
    Private Sub CalcolaConfronto(ByRef TabellaPrev As DataTable,
                                 ByRef AnnoIniziale As Integer,
                                 ByRef AnnoFinale As Integer,
                                 ByRef _EtaFin As Integer,
                                 ByRef _AnniPensMax As Integer,
                                 ByVal _TuttoContributivo As Boolean)
        On Error GoTo errore
        Dim ImpPensioneCalcolata As Decimal
        ' These two messages are declared but never written into the table here.
        Dim LivelloCalcolo As String = "Non si può andare - Calcolo fatto per anzianità"
        Dim LivelloCalcoloMinimo As String = "Anni utili alla pensione inferiori al minimo"
        Dim AnnoIniziale1 As Integer
        Dim AnniPensione As Integer
        Dim EtaInizi As Integer
        Dim Aumento As Decimal
        Dim MesePensioneIniziale As Integer
        Dim AnnoPensioneIniziale As Integer
        Dim AnnoIniziale2 As Integer
        Dim ContErrore As Integer = 0
        Dim AnnoCor As Integer
        Dim MesCalcoloStipendio As Integer
        Dim AnnoPensioneAppoggio As Integer
        Dim MesePensioneAppoggio As Integer
        Dim AnnoInizCal As Integer
        Dim MeseInizCal As Integer

        'Variabili di appoggio

        AnnoIniziale1 = VbAvvioPensione.DatiAnagrafe.AnnoCalcoloStipendio
        ' The salary year and month and the pension year and month are saved before they are
        ' overwritten. Both the normal exit and the error exit write them back.
        MesCalcoloStipendio = VbAvvioPensione.DatiAnagrafe.MeseCalcoloStipendio
        MesePensioneIniziale = VbAvvioPensione.DatiAnagrafe.MesePensione(True)
        AnnoPensioneIniziale = VbAvvioPensione.DatiAnagrafe.AnnoPensione(True)
        AnnoIniziale2 = AnnoPensioneIniziale
        AnnoInizCal = AnnoFinale - 1

        AnniPensione = AnnoFinale - AnnoIniziale
        If AnniPensione <= 0 Then
            Exit Sub
        End If

        ' Fixed month values are used for every simulated year, so the yearly rows differ only by
        ' year.
        VbAvvioPensione.DatiAnagrafe.MeseCalcoloStipendio = 8
        VbAvvioPensione.DatiAnagrafe.MesePensione(True) = 9

        VbAvvioPensione.DatiAnagrafe.AnnoCalcoloStipendio = VbAvvioPensione.DatiAnagrafe.AnnoPensione(True)

        BarraProgresso.Maximum = AnniPensione
        BarraProgresso.Minimum = 0
        BarraProgresso.Value = 0

        ' The pension year is put back to its saved starting value and the salary year is aligned
        ' to it. The first row is therefore for the saved pension year, and both years then
        ' advance together.
        VbAvvioPensione.DatiAnagrafe.AnnoPensione(True) = AnnoPensioneIniziale
        VbAvvioPensione.DatiAnagrafe.AnnoCalcoloStipendio = VbAvvioPensione.DatiAnagrafe.AnnoPensione(True)
        ' Each pass makes two full calculations on the same shared state: first the normal one
        ' through MdiFrmBase.CalcolaStipPensTFR, then the all-contributory one through
        ' CalcolaConfrontoPens_Pens. The result of each is read from DsPensione table "Pensione",
        ' row 0, right after it runs.
        Do
            ' Calcolo il TFR che mi serve
            VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo = False
            MdiFrmBase.CalcolaStipPensTFR()

            ' Only the net pension is taken here. The age, service and salary values placed in the
            ' row come from the same normal calculation.
            ImpPensioneCalcolata = VbAvvioPensione.DsPensione.Tables("Pensione").Rows(0).Item("ImpPensioneNetta")


            Dim Row As DataRow = TabellaPrev.NewRow
            Row("CodiceDipende") = VbAvvioPensione.DatiAnagrafe.CodiceDipende
            Row("Eta") = VbAvvioPensione.CAV_DatiCalcolati.EtaAnniPensione
            Row("AnnoStipendio") = VbAvvioPensione.DatiAnagrafe.AnnoCalcoloStipendio
            Row("Mesi") = VbAvvioPensione.CAV_DatiCalcolati.EtaMesiPensione
            Row("ImpStipendio") = VbAvvioPensione.DsCalcoli.Tables("StipendioMese").Rows(0).Item("StipendioNetto")
            Row("AnnoPensione") = VbAvvioPensione.DatiAnagrafe.AnnoPensione(True)
            Row("AnniPensione") = VbAvvioPensione.CAV_DatiCalcolati.AnniPensione
            Row("MesiPensione") = VbAvvioPensione.CAV_DatiCalcolati.MesiPensione
            ' Pension amounts are stored as N2-formatted text because those columns are String
            ' columns in CreaTabella.
            Row("ImpPensione") = ImpPensioneCalcolata.ToString("N2")

            VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo = True
            CalcolaConfrontoPens_Pens()

            ImpPensioneCalcolata = VbAvvioPensione.DsPensione.Tables("Pensione").Rows(0).Item("ImpPensioneNetta")
            Row("ImpPensioneTuttoContributivo") = ImpPensioneCalcolata.ToString("N2")

            TabellaPrev.Rows.Add(Row)
            ' AcceptChanges keeps every added row in the unchanged state, so the table carries no
            ' pending edits.
            TabellaPrev.AcceptChanges()

            ' Both years advance by one before the exit tests, so the year test compares the next
            ' year to be calculated with AnnoFinale. The service and age tests use values read
            ' from DatiAnagrafe.
            VbAvvioPensione.DatiAnagrafe.AnnoCalcoloStipendio += 1
            VbAvvioPensione.DatiAnagrafe.AnnoPensione(True) += 1
            BarraProgresso.Value += 1
            If VbAvvioPensione.DatiAnagrafe.AnnoPensione(True) > AnnoFinale Then Exit Do
            ' The loop also ends once the service years reach _AnniPensMax or the age passes
            ' _EtaFin, even if AnnoFinale has not been reached.
            If VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.AnniPensione_DataPensione >= _AnniPensMax Then Exit Do
            If VbAvvioPensione.DatiAnagrafe.EtaAnniDataPensione > _EtaFin Then Exit Do

        Loop


        VbAvvioPensione.DatiAnagrafe.AnnoCalcoloStipendio = AnnoIniziale1
        VbAvvioPensione.DatiAnagrafe.MeseCalcoloStipendio = MesCalcoloStipendio
        VbAvvioPensione.DatiAnagrafe.AnnoPensione(True) = AnnoPensioneIniziale

        VbAvvioPensione.DatiAnagrafe.MesePensione(True) = MesePensioneIniziale

        ' AggiornaCarriera is rerun after the saved values are restored, so the career data
        ' matches the real years again.
        AggiornaCarriera()

        MsgBar("", 1)

        CmdStampa.Enabled = True


        Exit Sub
errore:
        ' Errors 5 and 13 are skipped and the loop goes on with the next statement. The first 3021
        ' is shown and skipped. A second 3021, or any other error after it is shown, falls through
        ' to restoring the saved values and leaves the loop.
        Select Case Err.Number
            Case 5, 13
                Resume Next
            Case 3021
                ContErrore = ContErrore + 1
                If ContErrore = 1 Then
                    ShowError()
                    Resume Next
                Else
                    If ContErrore >= 3 Then Exit Sub
                End If
            Case Else : ShowError()
        End Select
        VbAvvioPensione.DatiAnagrafe.AnnoCalcoloStipendio = AnnoIniziale1
        VbAvvioPensione.DatiAnagrafe.MeseCalcoloStipendio = MesCalcoloStipendio
        VbAvvioPensione.DatiAnagrafe.AnnoPensione(True) = AnnoPensioneIniziale
        VbAvvioPensione.DatiAnagrafe.MesePensione(True) = MesePensioneIniziale
        AggiornaCarriera()
        Exit Sub

    End Sub

    ''' <summary>
    ''' Runs the calculation chain in a fixed order: career, salary summary, monthly salaries,
    ''' career salary summaries, current month salary, and then the normal pension calculation. It
    ''' relies on the shared DatiAnagrafe state that CalcolaConfronto has just set, including
    ''' OpzioneTuttoContributivo.
    ''' </summary>
    Private Sub CalcolaConfrontoPens_Pens()

        On Error GoTo errore

        Dim PrBar As ProgressBar

        ' The dates are checked before anything else. An immission date before 1950, a pension
        ' date equal to DataErrata, or a birth date before 1920 stops the run with a message and
        ' changes nothing.
        If DatiAnagrafe.DataImmissioneGiuridica < DateSerial(1950, 1, 1) Then
            MsgBox("Errore: La data di immissione in ruolo sembra errata, impossibile fare i calcoli", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If

        If DatiAnagrafe.DataPensione = DataErrata Then
            MsgBox("Errore: La data di pensionamaneto sembra errata, impossibile fare i calcoli", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If

        If DatiAnagrafe.DataNascita < DateSerial(1920, 1, 1) Then
            MsgBox("ERRORE: La data di nascita sembra errata - Impossibile fare i calcoli ", MsgBoxStyle.Exclamation, "Attenzione")
            Exit Sub
        End If

        ' The shared progress bar on MdiFrmBase is set to 1 here and after each step is moved on
        ' by one. At the end it goes back to 1.
        MdiFrmBase.ProgressCalcola.Value = 1

        ' Each step needs the results of the one before it. Any step that returns False stops the
        ' chain with its own message.
        If AggiornaCarriera() = False Then
            MsgBox("La Carriera non è stata aggiornata, nessun calcolo effettuato",
                   MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If


        PrBar = MdiFrmBase.ProgressCalcola

        With PrBar
            .Value += 1
        End With

        ' Calcolo il riepilogo degli stipendi
        MsgBar("Calcolo il riepilogo degli stipendi", 1)

        If CalcolaRiepilogoStipendi() = False Then
            MsgBox("Gli stipendi non sono stati aggiornati, nessun calcolo effettuato",
                   MsgBoxStyle.Critical, "Attenzione Calcolo Riepilogo Stipendi")
            Exit Sub
        End If


        PrBar = MdiFrmBase.ProgressCalcola

        With PrBar
            .Value += 1
        End With

        ' Calcolo tutti gli stipendi mensili
        MsgBar("Calcolo tutti gli stipendi mensili", 1)

        ' FlagUsaEmolumenti chooses whether monthly salaries are built from the pay items or from
        ' the standard salary calculation.
        If VbAvvioPensione.DatiAnagrafe.FlagUsaEmolumenti = True Then
            If CalcolaStipendiMensiliDaEmolumenti() = False Then
                MsgBox("Gli stipendi mensili non sono stati aggiornati, nessun calcolo effettuato",
                       MsgBoxStyle.Critical, "Attenzione")
                Exit Sub
            End If
        Else
            If CalcolaStipendiMensili() = False Then
                MsgBox("Gli stipendi mensili non sono stati aggiornati, nessun calcolo effettuato",
                       MsgBoxStyle.Critical, "Attenzione")
                Exit Sub
            End If
        End If

        PrBar = MdiFrmBase.ProgressCalcola

        With PrBar
            .Value += 1
        End With


        MsgBar("Calcolo riepiloghi stipendi", 1)

        PrBar = MdiFrmBase.ProgressCalcola

        With PrBar
            .Value += 1
        End With

        MsgBar("Calcolo DsRiepilogo_RiepilogoStipendi", 1)

        If CalcolaRiepilogo_StipendiCarriera() = False Then
            MsgBox("Gli stipendi non sono stati aggiornati, nessun calcolo effettuato",
                   MsgBoxStyle.Critical, "Attenzione Calcolo Riepilogo Stipendi Da 92")
            Exit Sub
        End If

        PrBar = MdiFrmBase.ProgressCalcola

        With PrBar
            .Value += 1
        End With
        ' Calcolo tutti gli stipendi mensili
        MsgBar("Calcolo DsRiepilogo_StipendiMensilli", 1)

        If CalcolaRiepilogo_StipendiMensili() = False Then
            MsgBox("Gli stipendi mensili non sono stati aggiornati, nessun calcolo effettuato",
                   MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If


        PrBar = MdiFrmBase.ProgressCalcola

        With PrBar
            .Value += 1
        End With

        MsgBar("Calcolo lo stipendio del mese corrente", 1)

        ' Calcolo lo stipendio mensile
        If CalcolaStipendio() = False Then
            MsgBox("Stipendio Mensile non calcolato", MsgBoxStyle.Critical, "Attenzione")
        End If


        PrBar = MdiFrmBase.ProgressCalcola

        With PrBar
            .Value += 1
        End With

        ' calcolo la pensione attuale
        MsgBar("Calcolo della pensione", 1)

        ' On failure FlagCalcolaPensione is set to 0. On success the career view is sorted by
        ' DataCorrente. In both cases the caller then reads whatever DsPensione holds.
        If VbAvvioPensione.CAV_CalcoloPensione.Calcolo_Pensione_Normale() = False Then
            MsgBox("Pensione non calcolata", MsgBoxStyle.Critical, "Attenzione")
            FlagCalcolaPensione = 0
        Else
            DsCarriera.DatiCarriera.DefaultView.Sort = "DataCorrente"

            MsgBar("Controllo Risultati", 1)
        End If

        MdiFrmBase.ProgressCalcola.Value = 1
        MsgBar("", 0)

        Exit Sub

errore:
        ' Error 424 is reported and the run stops there. Any other error is reported and
        ' execution goes on with the next statement.
        Select Case Err.Number
            Case 424
                ShowError()
                Exit Sub
        End Select
        ShowError()
        ' Because of Resume Next, the later steps in the chain still run after a reported error.
        Resume Next
    End Sub


    ''' <summary>
    ''' Defines the columns that the grid, CalcolaConfronto and the print layout refer to by name.
    ''' Numeric year, age and service fields are Int16, so values must fit that range. The two
    ''' pension amount columns are String and hold preformatted text. If a column cannot be added,
    ''' the error is reported and the table keeps only the columns added so far.
    ''' </summary>
    Private Sub CreaTabella()
        TabellaPrev = New DataTable
        Dim Colonna As DataColumn
        Try

            Colonna = New DataColumn("CodiceDipende")
            Colonna.DataType = System.Type.GetType("System.String")
            TabellaPrev.Columns.Add(Colonna)

            Colonna = New DataColumn("AnnoStipendio")
            Colonna.DataType = System.Type.GetType("System.Int16")
            TabellaPrev.Columns.Add(Colonna)

            Colonna = New DataColumn("Eta")
            Colonna.DataType = System.Type.GetType("System.Int16")
            TabellaPrev.Columns.Add(Colonna)

            Colonna = New DataColumn("Mesi")
            Colonna.DataType = System.Type.GetType("System.Int16")
            TabellaPrev.Columns.Add(Colonna)

            Colonna = New DataColumn("ImpStipendio")
            Colonna.DataType = System.Type.GetType("System.Decimal")
            TabellaPrev.Columns.Add(Colonna)


            Colonna = New DataColumn("AnnoPensione")
            Colonna.DataType = System.Type.GetType("System.Int16")
            TabellaPrev.Columns.Add(Colonna)

            Colonna = New DataColumn("AnniPensione")
            Colonna.DataType = System.Type.GetType("System.Int16")
            TabellaPrev.Columns.Add(Colonna)

            Colonna = New DataColumn("MesiPensione")
            Colonna.DataType = System.Type.GetType("System.Int16")
            TabellaPrev.Columns.Add(Colonna)

            Colonna = New DataColumn("ImpPensione")
            Colonna.DataType = System.Type.GetType("System.String")
            TabellaPrev.Columns.Add(Colonna)

            Colonna = New DataColumn("ImpPensioneTuttoContributivo")
            Colonna.DataType = System.Type.GetType("System.String")
            TabellaPrev.Columns.Add(Colonna)

            Colonna = New DataColumn("AnniBuonuscita")
            Colonna.DataType = System.Type.GetType("System.Int16")
            TabellaPrev.Columns.Add(Colonna)


            Colonna = New DataColumn("ImpBuonuscita")
            Colonna.DataType = System.Type.GetType("System.Decimal")
            TabellaPrev.Columns.Add(Colonna)


        Catch ex As Exception
            MostraErrore(ex, "Creazione tabella", "")
        End Try

    End Sub


End Class
