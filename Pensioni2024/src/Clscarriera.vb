''' <summary>
''' Builds an employee's career as a list of dated rows in TabellaCarriera and then prices those
''' rows into yearly salary amounts. CalcolaCarriera starts from the initial placement computed by
''' the base class. It saves rows for entry and confirmation, then walks the career before 1996 with
''' CalcolaCarrieraPrima96. It may place the employee again at 1 January 1996 through
''' ClsInquadramento96, continues the walk with CalcolaCarrieraDopo96, and can add a final row at a
''' reconstruction date. Every row goes through SalvaCarrieraRuolo, and the walkers share class
''' fields such as _DataProssimoCambioClasse, the scratch Anni/Mesi/Giorni and the base class's
''' DataRecuperoAnzianita. CalcolaStipendiCarriera reads TabellaCarriera, so it must run after a
''' career has been built.
''' </summary>
Public Class Clscarriera
    Inherits ClsInquadramentoIniziale

    ''' <summary>
    ''' Holds one row per career event, appended by SalvaCarrieraRuolo. CalcolaCarriera and
    ''' CalcolaCarrieraDSGA_2000 clear it first, so it only ever holds the rows of the last run.
    ''' CalcolaCarriera also changes its DefaultView sort and filter while working and resets them
    ''' before returning.
    ''' </summary>
    Friend TabellaCarriera As New DataTable
    ''' <summary>
    ''' Set to a readable reason when CalcolaCarriera stops because the initial placement could not
    ''' be computed.
    ''' </summary>
    Dim _DatoErrore As String = "Carriera"
    Friend Messaggio As String = ""
    ''' <summary>
    ''' Written into the CodiceDipende column of every row saved by SalvaCarrieraRuolo and
    ''' AggiornaDateInTabellaRiepilogoStipendi. CalcolaStipendiCarriera later overwrites that column
    ''' in the summary rows with the registry code.
    ''' </summary>
    Friend CodiceDipende As String = "NESSUNO"
    Friend TipoRuolo As String = "Docente a tempo indeterminato"
    ''' <summary>
    ''' Receives the Boolean result of the CalcolaCarriera run started by the
    ''' DataCalcoloRicostruzione setter.
    ''' </summary>
    Friend CalcoloCarrieraEffettuato As Boolean = False
    Friend FlagUsaEmolumenti As Boolean = False
    Friend FlagRicostruzioneCarriera As Boolean = True
    ''' <summary>
    ''' Date of the next class change, shared by reference with the walking methods and with
    ''' CalcolaClasseDopo95. CalcolaCarriera seeds it from the confirmation data and sets it to
    ''' DataErrata once the starting point of the walk is chosen.
    ''' </summary>
    Dim _DataProssimoCambioClasse As Date
    ''' <summary>
    ''' Set to 1 only when EldazaInquadramento96 reaches the end of its full rateo calculation.
    ''' </summary>
    Dim FlagInquadramenti As Integer = 0
    ''' <summary>
    ''' Class-level scratch values that several methods use as outputs of DividiGiorni and DateDiff.
    ''' They carry no meaning between calls and are overwritten freely.
    ''' </summary>
    Dim Anni, Mesi, Giorni As Integer
    Dim _CKRuolo As Boolean = False
    ''' <summary>
    ''' Cut-off date for the reconstruction row. While it stays at DataErrata, CalcolaCarriera adds
    ''' no such row.
    ''' </summary>
    Dim _DataCalcoloRicostruzione As Date = DataErrata

    ''' <summary>
    ''' The getter formats the date with the current culture's short pattern. The setter parses with
    ''' CDate and falls back to DataErrata if parsing fails or the date is earlier than DataErrata.
    ''' It then reruns the whole career calculation, so every assignment rebuilds TabellaCarriera.
    ''' For example, assigning "abc" stores DataErrata and recalculates without a reconstruction
    ''' row.
    ''' </summary>
    Friend Property DataCalcoloRicostruzione As String
        Get
            Return _DataCalcoloRicostruzione.ToShortDateString
        End Get
        Set(value As String)
            Try
                _DataCalcoloRicostruzione = CDate(value)
            Catch ex As Exception
                _DataCalcoloRicostruzione = DataErrata
            End Try
            ' Clamps dates earlier than the sentinel, so later tests of the form "> DataErrata"
            ' mean that a real cut-off was given.
            If _DataCalcoloRicostruzione < DataErrata Then
                _DataCalcoloRicostruzione = DataErrata
            End If
            ' The calculation runs inside the setter, so callers must have the base-class data
            ' loaded before assigning this property.
            CalcoloCarrieraEffettuato = CalcolaCarriera()
        End Set
    End Property
    ''' <summary>
    ''' Exposes the stored cut-off as a Date rather than the formatted string, including the
    ''' DataErrata sentinel.
    ''' </summary>
    Public ReadOnly Property D_DataCalcoloRicostruzione As Date
        Get
            Return _DataCalcoloRicostruzione
        End Get
    End Property
    ''' <summary>
    ''' Rebuilds TabellaCarriera from scratch. It returns False only when the initial placement
    ''' fails; every later step reports its own errors through message boxes or the status bar and
    ''' the method still returns True. The order matters: entry rows, then the confirmation row,
    ''' then the pre-1996 walk, the 1996 double placement, the post-1996 walk and last the
    ''' reconstruction row. Each step continues from the date and day totals left by the one before.
    ''' </summary>
    Friend Function CalcolaCarriera() As Boolean
        Dim DataImGiu, DataImEcon, DataInRuolo, DataCambioClasseOld As Date
        Dim NomeClasse, NomeClasseOld As String
        Dim CodClasse As Integer
        Dim Motivazione, AnniGiur, mesigiur, GiorniGiur As Integer
        Dim AnnieconConferma, mesiEconConferma, Giornieconconferma As Integer
        Dim AdPersonaConferma As Decimal

        ' preparazione valori per carriera

        'INIZIALIZZA VARIABILI e carica inquadramento Iniziale, carriera e stipendi
        TabellaCarriera.Clear()

        'valori di inquadramento iniziale
        '----------------------------------
        If CalcolaInquadramentoIniziale() = False Then
            ' When the base placement fails, the table stays empty after the Clear above and no
            ' walking method runs.
            _DatoErrore = "Manca l'inquadramento iniziale"
            Return False
        End If

        ' The entry dates arrive as strings from the base class and are converted with CDate. An
        ' unparsable value raises an exception here, because there is no handler in this part of
        ' the method.
        DataImGiu = CDate(DataImmissioneGiuridica(True))
        DataImEcon = CDate(DataImmissioneEconomica(True))
        DataInRuolo = DataConfermainruolo
        DataCambioClasseOld = DataInRuolo
        '***********************************
        NomeClasseOld = ""
        '---------------------------------------------------------------------------
        _DataProssimoCambioClasse = DataCambioClasseDopoConferma
        '---------------------------------------
        '*******************************
        ' VALORI DI INQUADRAMENTO IGNIZIALE E CONFERMA RUOLO
        AnniGiur = 0
        mesigiur = 0
        GiorniGiur = 0
        AnnieconConferma = 0
        mesiEconConferma = 0
        Giornieconconferma = 0
        AdPersonaConferma = 0

        Motivazione = 0

        '------------------------------------

        'salva inquadramento iniziale 
        '-------------------------------
        If DataImGiu = DataImEcon Then
            ' When the legal and economic entry dates coincide, a single row with code 101 is
            ' saved. Otherwise two rows are saved: 102 at the legal date and 103 at the economic
            ' date. All seniority fields on these rows are zero.
            Motivazione = 101  'la precisazione è la motivazione
            SalvaCarrieraRuolo(DataImGiu, D_CodiceMansione, 0, "0", 0, 0, 0, 0, 0, 0, 0, Motivazione)
        Else
            Motivazione = 102 ' la precisazione è la motivazione
            SalvaCarrieraRuolo(DataImGiu, D_CodiceMansione, 0, "0", 0, 0, 0, 0, 0, 0, 0, Motivazione)
            Motivazione = 103 ' la precisazione è la motivazione

            SalvaCarrieraRuolo(DataImEcon, D_CodiceMansione, 0, 0, 0, 0, 0, 0, 0, 0, 0, Motivazione)
        End If

        '----------------------------------------
        'SALVA CARRIERA CONFERMA RUOLO
        '----------------------------------------
        AnniGiur = 0
        mesigiur = 0
        GiorniGiur = 0
        AnnieconConferma = 0
        mesiEconConferma = 0
        Giornieconconferma = 0
        AdPersonaConferma = 0
        '*******************************************

        Motivazione = 104 ' la precisazione è la motivazione

        ' Converts the base class's total legal days and its economic days at confirmation into
        ' year, month and day parts for the confirmation row, which carries code 104. CodClasse is
        ' still its default 0 at this point, so that row carries class 0 together with the name
        ' taken from NomeClasseAssegnataRicostruzione.
        DividiGiorni(GiorniTotGiuridici, AnniGiur, mesigiur, GiorniGiur)
        DividiGiorni(GiorniTotEconomiciConfermaRuolo, AnnieconConferma, mesiEconConferma, Giornieconconferma)

        NomeClasse = NomeClasseAssegnataRicostruzione


        SalvaCarrieraRuolo(DataConfermainruolo, D_CodiceMansione, CodClasse, NomeClasse, AnniGiur, mesigiur, GiorniGiur, AnnieconConferma,
                           mesiEconConferma, Scatti, AdPersonaConferma, Motivazione)

        ' inizio carriera della posizione di stipendio
        '-----------------------------------------------------------------

        Dim DataCalcolo As Date = DataConfermainruolo
        ' Local copies of the walk's starting state. The branch below may move the start to the
        ' next class change and enlarge GiorniTot, while the base-class totals stay unchanged.
        Dim GiorniTot As Integer = GiorniTotConfermaRuolo
        Dim DataProssimoCambio As Date = _DataProssimoCambioClasse
        Dim GiorniEcon As Integer = GiorniTotEconomiciConfermaRuolo


        'se conferma il ruolo dopo il 1 gennaio 96 allora il calcolo carriera inizia con conferma del ruolo


        If _DataProssimoCambioClasse > DataConfermainruolo Then

            'correzione dovuta a modifica anzianita economica 27/02/2009

            Dim xAnni, xmesi, xgiorni As Integer
            Dim GiorniAncora As Integer

            ' Counts the time from confirmation to the next class change using 30-day months and
            ' 360-day years. A day remainder above 16 counts as a full month. For example, 2 years
            ' 3 months 20 days gives 720 + 90 + 30 = 840 days, while 2 years 3 months 10 days
            ' gives 820.
            CalcDiffDate(_DataProssimoCambioClasse, DataConfermainruolo, xAnni, xmesi, xgiorni, False)
            GiorniAncora = xgiorni
            If GiorniAncora > 16 Then GiorniAncora = 30
            GiorniAncora = GiorniAncora + (xAnni * 360 + xmesi * 30)
            GiorniTot = GiorniTot + GiorniAncora

            ' If the legal-only days (GiorniTot minus GiorniEcon) already pass
            ' ControllaAnzianitaGiuridica for this mansione, the economic days are dropped. The
            ' whole total is then treated as legal seniority from here on.
            If GiorniEcon > 0 And ControllaAnzianitaGiuridica(D_CodiceMansione, (GiorniTot - GiorniEcon), #1/1/1900#) = True Then
                GiorniEcon = 0
            End If

            ' The walk then starts at the next class change rather than at the confirmation date.
            DataCalcolo = _DataProssimoCambioClasse

        End If
        _DataProssimoCambioClasse = DataErrata

        'CONTROLLO DI RECUPERO ANZIANITA
        If DataInRuolo < #12/31/1995# And DataRecuperoAnzianita > #12/31/1995# Then DataRecuperoAnzianita = DataErrata

        ' questo metodo permette di calcolare carriera prima della data di conferma
        ' su ruolo e prima del 1996
        If DataCalcolo >= #12/31/1995#.AddDays(1) Then GoTo SaltaCalcoloPrima96

        ' This runs only when the start date is before 1 Jan 1996. The walk starts from the
        ' confirmation, with the totals and the months to the next change found there: the
        ' ReadOnly totals are passed as copies, and the local GiorniTot and GiorniEcon stay as they
        ' are.
        DataCalcolo = DataConfermainruolo
        ' DataCalcolo and _DataProssimoCambioClasse are passed by reference and come back advanced
        ' to the end of the 1995 walk. The block below tests that returned date.
        CalcolaCarrieraPrima96(DataCalcolo, _DataProssimoCambioClasse, GiorniTotConfermaRuolo, GiorniTotEconomiciConfermaRuolo)
' Reached directly when the walk starts on 1 January 1996 or later, which skips the pre-1996 walk.
SaltaCalcoloPrima96:

        'ESAMINA IL PERIODO DI PRERUOLO: SOLO IL DOCENTE SU POSTO GIURIDICO DEL 1995

        '-------------------------------------------------------
        'se data conferma ruolo è uguale alla data di immissione giuridica

        Dim ClasseDoppioInquadramento96Stip As String = ""
        Dim ClasseFunzioneDoppioInquadramento96 As Integer
        Dim ClasseDoppioInquadramento96 As Integer
        Dim DataCorrentereparto96 As Boolean = True
        Dim AnniNelladoppiaClasse As Integer
        Dim AnniConfermaRuolo As Integer ' 01/09/1995-31/08/2000
        Dim AnniGiuridiciConferma As Integer  ' gg totali-gg economici
        Dim MesiEcoConferma As Integer


        ' Runs only when the walk stands at the end of 1995 or later and confirmation happened no
        ' later than 31 December 1995. The employee is then placed again at 1 January 1996 from
        ' the seniority held at the end of 1995. The variables named Classe… below hold day
        ' counts, as InquadramentoDopoConfermaRuolo returns them.
        If DataCalcolo >= #12/31/1995# And DataConfermainruolo <= #12/31/1995# Then
            'se DataConfermainRuolo è successiva alla data di immissione giuridica verifica piazzammento dopo conferma del ruolo
            Dim ClasseDoppioInquadramento95 As Integer
            Dim ClasseDoppioInquadramentoFunzione95 As Integer
            Dim AnniGiuridiciConfermaRuolo As Integer

            ' Fills the total days at 31 December 1995 and the legal-day figure computed by
            ' InquadramentoDopoConfermaRuolo. The difference between them becomes the
            ' economic-only days used for MesiEcoConferma.
            InquadramentoDopoConfermaRuolo(DataConfermainruolo, #12/31/1995#, D_CodiceMansione, ClasseDoppioInquadramento95, ClasseDoppioInquadramentoFunzione95)
            AnniGiuridiciConfermaRuolo = ClasseDoppioInquadramento95 - ClasseDoppioInquadramentoFunzione95
            GiorniTot = ClasseDoppioInquadramento95
            AnniNelladoppiaClasse = 0
            Scatti = 0

            ' Turns days into 30-day months, rounding up when the remainder exceeds 15. For
            ' example, 400 days gives 13 months with 10 days left, so 13; 410 days leaves 20, so
            ' 14.
            MesiEcoConferma = AnniGiuridiciConfermaRuolo \ 30
            If AnniGiuridiciConfermaRuolo Mod 30 > 15 Then
                MesiEcoConferma = MesiEcoConferma + 1
            End If

            DataCalcolo = #12/31/1995#.AddDays(1)
            ' Uses the same rounding as above, applied to the total days.
            AnniConfermaRuolo = GiorniTot \ 30
            If GiorniTot Mod 30 > 15 Then
                AnniConfermaRuolo = AnniConfermaRuolo + 1
            End If

            ' ClsInquadramento96 receives month counts only: legal months are the total months
            ' minus the economic months, and the function months equal the total months.
            Dim InquadramentoDoppioInquadro96 As New ClsInquadramento96
            InquadramentoDoppioInquadro96.CodiceMansione = D_CodiceMansione
            InquadramentoDoppioInquadro96.MesiGiuridici = (AnniConfermaRuolo - MesiEcoConferma)
            InquadramentoDoppioInquadro96.MesiEconomici = MesiEcoConferma
            InquadramentoDoppioInquadro96.MesiFunzione = AnniConfermaRuolo
            InquadramentoDoppioInquadro96.CalcolaInquadramento96()
            ' qui trova primo inquadramento come economica

            Dim AnniMancantiAlScatto As Integer
            ClasseDoppioInquadramento96 = InquadramentoDoppioInquadro96.AnnoClasse96Assegnata

            AnniMancantiAlScatto = InquadramentoDoppioInquadro96.AnniMancanti
            AnniNelladoppiaClasse = InquadramentoDoppioInquadro96.AnniNellaClasse
            ' Rebuilds the total days from the class year assigned for 1996 plus the years already
            ' spent in that class, at 360 days a year. For example, class 9 with 2 years in the
            ' class gives (9 + 2) × 360 = 3960 days.
            GiorniTot = ((ClasseDoppioInquadramento96 + AnniNelladoppiaClasse) * 30) * 12
            Dim GgEcoTotConf As Integer = GiorniTot

            ' Zeroing the economic days makes every following DividiGiorni call treat the whole
            ' total as legal seniority.
            GiorniEcon = 0
            ' When ClsInquadramento96 reports no result, no 1996 rows are saved. The walk then
            ' continues from 1 January 1996 with the rebuilt GiorniTot.
            If InquadramentoDoppioInquadro96.CalcoloEffettuato = True Then

                CodClasse = InquadramentoDoppioInquadro96.AnnoClasse96Assegnata
                AdPersonaConferma = InquadramentoDoppioInquadro96.AdpersonaMensile
                NomeClasse = InquadramentoDoppioInquadro96.NomeClasse96Assegnata

                Dim ClasseF96 As Integer
                Dim ScattoCSE96 As Integer = 0
                Dim ScattoSuccessivoCSE96 As Integer = 0

                ' trovo anzianità giuridica cumulare alla data di inquadramento per aggiungerla nella riga carriera

                Motivazione = 110

                Dim AnniGiur95, MesiGiur95, GiorniGiur95 As Integer
                ' Writes the split into the class fields Anni and Mesi, which the row below uses
                ' as its legal years and months.
                DividiGiorni(GiorniTot - GiorniEcon, Anni, Mesi, GiorniGiur95)

                ' Saves the 1 January 1996 placement row with code 110. It carries the economic
                ' years and months of the confirmation row and a step count of 0.
                SalvaCarrieraRuolo(DataCalcolo, D_CodiceMansione, CodClasse, NomeClasse, Anni, Mesi, GiorniGiur95,
                                   AnnieconConferma, mesiEconConferma, ScattoCSE96, AdPersonaConferma, Motivazione)


                ' 10 maggio 96 eventiali acquisizioni
                If InquadramentoDoppioInquadro96.Rateo96Annuale > 0 Then
                    ' The first rateo row is dated 1 July 1996. DateDiff counts 6 month boundaries
                    ' from 1 January, which adds 180 days to the total, and the monthly 1996 rateo
                    ' is added to the ad personam amount.
                    Motivazione = 139

                    CalcDiffDate(DataCalcolo, DataProssimoCambio, ClasseF96, AnniGiur95, MesiGiur95, False)

                    ' DateDiff with "m" counts calendar month boundaries and ignores the day of
                    ' the month.
                    Mesi = DateDiff("m", DataCalcolo, DateSerial(1996, 7, 1))
                    'e riporta aduepersona mensilizzata

                    GiorniTot = GiorniTot + (Mesi * 30)

                    ' 30-5-00
                    ' riporto al 1-luglio
                    AdPersonaConferma = AdPersonaConferma + InquadramentoDoppioInquadro96.Rateo96Mensile
                    DataCalcolo = DateSerial(1996, 7, 1)
                    DividiGiorni(GiorniTot - GiorniEcon, Anni, Mesi, GiorniGiur95)

                    SalvaCarrieraRuolo(DataCalcolo, D_CodiceMansione, CodClasse, NomeClasse, Anni, Mesi, GiorniGiur95,
                                       AnnieconConferma, mesiEconConferma, ScattoCSE96, AdPersonaConferma, Motivazione)
                End If
                ' 1 gennaio 97 eventuali recuperi di acbilancio
                If InquadramentoDoppioInquadro96.Rateo97Annuale > 0 Then
                    Motivazione = 140
                    ' The second rateo row is dated 1 January 1997. The months are counted from
                    ' the current DataCalcolo: 6 months (180 days) if the July row was saved,
                    ' otherwise 12 months (360 days).
                    Mesi = DateDiff("m", DataCalcolo, DateSerial(1997, 1, 1))

                    'inserito controllo 30-5-00
                    DataCalcolo = DateSerial(1997, 1, 1)

                    ' The monthly 1997 rateo is added on top of any 1996 rateo already included,
                    ' so the row shows the cumulative ad personam amount.
                    AdPersonaConferma = AdPersonaConferma + InquadramentoDoppioInquadro96.Rateo97Mensile
                    GiorniTot = GiorniTot + (Mesi * 30)
                    DividiGiorni(GiorniTot - GiorniEcon, Anni, Mesi, GiorniGiur95)
                    SalvaCarrieraRuolo(DataCalcolo, D_CodiceMansione, CodClasse, NomeClasse, Anni, Mesi, GiorniGiur95,
                                       AnnieconConferma, mesiEconConferma, ScattoCSE96, AdPersonaConferma, Motivazione)
                End If
                'qui inserisce carriera economica nella funzione
                ' prende la data di prima conferma economica
                DataProssimoCambio = InquadramentoDoppioInquadro96.DataProssimoCambio

                ' Adds the span up to ClsInquadramento96's next change date, treating the three
                ' CalcDiffDate outputs as years, months and days. For example, 2 years 0 months 0
                ' days adds 720 days before the post-1996 walk takes over.
                CalcDiffDate(DataCalcolo, DataProssimoCambio, ClasseF96, AnniGiur95, MesiGiur95, False)
                GiorniTot = GiorniTot + (ClasseF96 * 360) + (AnniGiur95 * 30) + MesiGiur95

                Motivazione = 137
                AdPersonaConferma = 0
                ' The post-1996 walk continues from this date with the totals built above.
                DataCalcolo = DataProssimoCambio
                AnniConfermaRuolo = 0

            End If
        End If

        ' Walks class changes from DataCalcolo onward. That method refuses to start, with a status
        ' bar message, when DataCalcolo is before 31 December 1995.
        CalcolaCarrieraDopo96(DataCalcolo, _DataProssimoCambioClasse, GiorniTot, GiorniEcon)

        'carica tabella stipendi e carriera delle voci retributive

        '*******************************************************************************

        'ricostruzione carriera 
        'se data di ricostruzione è maggiore di zero viene ricalcolato il tutto ai fini della ricostruzione
        'a data ricostruzione

        If _DataCalcoloRicostruzione > DataErrata Then
            Try
                Motivazione = 105 ' carriera di ricostruzione
                ' DataView expressions need dates between # signs in invariant month/day/year
                ' order. The descending sort makes Item(0) the latest row dated on or before the
                ' cut-off.
                Dim Filter As String = " dataCorrente <= #" & _DataCalcoloRicostruzione.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"

                TabellaCarriera.DefaultView.Sort = "DataCorrente DESC"
                TabellaCarriera.DefaultView.RowFilter = Filter
                ' If no row qualifies, Item(0) throws; the Catch shows the error and no
                ' reconstruction row is added.
                Dim AnnoClasse As Integer = TabellaCarriera.DefaultView.Item(0)("AnnoClasseStip")
                Dim NomeClasseDefinitiva As String = TabellaCarriera.DefaultView.Item(0)("NomeClasseStip")
                Dim DatacorrenteOld As Date = CDate(TabellaCarriera.DefaultView.Item(0)("DataCorrente"))

                Dim AnniGiu, mesigiu, GiorniGiu As Integer

                ' Adds the time elapsed since that row to its legal years and months and leaves
                ' the days at 0. The months are not normalised here: 11 months plus 3 gives 14,
                ' which SalvaCarrieraRuolo folds into its year total.
                CalcDiffDate(DatacorrenteOld, _DataCalcoloRicostruzione, AnniGiu, mesigiu, GiorniGiu, False)


                ' These Object values are converted implicitly to the Integer parameters of
                ' SalvaCarrieraRuolo when it is called.
                Dim AnniGiurRic As Object = AnniGiu + TabellaCarriera.DefaultView.Item(0)("AnniGiuridici")
                Dim MesiGiurRic As Object = mesigiu + TabellaCarriera.DefaultView.Item(0)("MesiGiuridici")

                Dim Scatto As Integer = CInt(TabellaCarriera.DefaultView.Item(0)("ScattoStip"))
                Dim AnniEcon As Object = TabellaCarriera.DefaultView.Item(0)("AnniEconomici")
                Dim MesiEcon As Object = TabellaCarriera.DefaultView.Item(0)("MesiEconomici")
                Dim adpersonam As Decimal = CDec(TabellaCarriera.DefaultView.Item(0)("Adpersonam"))

                ' Saves the reconstruction row with code 105. It repeats the class, step, economic
                ' seniority and ad personam amount of the row found above.
                SalvaCarrieraRuolo(_DataCalcoloRicostruzione, D_CodiceMansione, AnnoClasse, NomeClasseDefinitiva, AnniGiurRic, MesiGiurRic, 0,
                                   AnniEcon, MesiEcon, Scatto, adpersonam, Motivazione)
            Catch ex As Exception
                ShowError()
            End Try
        End If
        ' Restores the view so later readers of DefaultView see every row in ascending date order.
        TabellaCarriera.DefaultView.Sort = "DataCorrente ASC"
        TabellaCarriera.DefaultView.RowFilter = Nothing

        Dim InquadramentoEffettuato As Boolean = InquadramentoInizialeEffettuato
        Return True
    End Function

    ''' <summary>
    ''' Walks the career before 1996, one permanence period per pass, saving a row at each step and
    ''' advancing the caller's date, next-change date and day totals by reference. Each pass chooses
    ''' the number of months to the next change, may insert one seniority-recovery row, and advances
    ''' the date, stopping at 31 December 1995. It then adds 30 days per month and recomputes the
    ''' salary position. The method always returns True.
    ''' </summary>
    Private Function CalcolaCarrieraPrima96(ByRef DataCalcolo As Date, ByRef DataProssima As Date, ByRef GiorniTotali As Integer, ByRef Giornieconomici As Integer) As Boolean
        Dim GiorniTot1 As Integer
        Dim Ciclo As Integer = 0
        Dim ClasseUltima As Integer = 0
        Dim CodiceMotivazione As Integer = 0
        Dim AnniEcono, MesiEcono As Integer
        Dim AnniGiur, Mesigiur, GiorniGiur As Integer
        Dim ClasseEconomica As Integer = 0
        Dim MesiPermanenza As Integer = 0
        Dim AdPersona As Decimal
        Dim ClasseCSE As String
        Dim Mesi2, Giorni2, Giorni3 As Integer
        While DataCalcolo < #12/31/1995#.AddDays(1)
            Ciclo = Ciclo + 1
            ' Stops after 99 passes with a critical message. This guards against inputs that never
            ' move the date forward.
            If Ciclo = 100 Then
                MsgBox("ERRORE: i calcoli sono errati (precedenti 95)", MsgBoxStyle.Critical, "Attenzione")
                Exit While
            End If
            ' The loop condition still admits 31 December 1995 itself. This exit ends the walk on
            ' the pass after a step that was capped to that date.
            If DataCalcolo >= #12/31/1995# Then Exit While
            ' A negative months-to-change value from the position calculation also ends the walk.
            If MesiMancTot < 0 Then Exit While

            ' Economic months win when positive and shorter than the total. For example, economic
            ' 5 and total 24 gives 5, while economic 0 gives 24.
            If MesiMancEcon > 0 And MesiMancEcon < MesiMancTot Then
                MesiPermanenza = MesiMancEcon
            Else
                MesiPermanenza = MesiMancTot
            End If


            'verifica periodo di composizione della domanda di recupero 1995
            If DataCalcolo.AddMonths(MesiPermanenza) > DataRecuperoAnzianita _
                                      And DataRecuperoAnzianita > DataErrata Then

                ' Handles a recovery date that is set and falls inside this step. The row is dated
                ' at the recovery date with totals from GiorniCompletaAnzianita and the economic
                ' days reset to zero. Clearing DataRecuperoAnzianita afterwards ensures this
                ' happens only once per walk.
                CodiceMotivazione = 107
                DataCalcolo = DataRecuperoAnzianita
                GiorniTotali = GiorniCompletaAnzianita(D_CodiceMansione)
                Giornieconomici = 0
                ClasseEconomica = 0
                ClasseCSE = ""
                ' MesiMancTot and MesiMancEcon are passed into CalcolaPosizStipGiorni here and
                ' then read below to choose the next permanence period.
                If CalcolaPosizStipGiorni(DataCalcolo, GiorniTotali, Giornieconomici, D_CodiceMansione, ClasseEconomica, ClasseCSE, Scatti, MesiMancTot, MesiMancEcon, DataProssima, ClasseUltima, 0) = False Then
                    ClasseCSE = "calcolo non fatto"
                End If

                DividiGiorni(GiorniTotali - Giornieconomici, AnniGiur, Mesigiur, GiorniGiur, ClasseUltima)
                DividiGiorni(Giornieconomici, AnniEcono, MesiEcono, Giorni, ClasseUltima)

                SalvaCarrieraRuolo(DataCalcolo, D_CodiceMansione, ClasseEconomica, ClasseCSE, AnniGiur, Mesigiur, GiorniGiur,
                                   AnniEcono, MesiEcono, Scatti, AdPersona, CodiceMotivazione)
                DataRecuperoAnzianita = DataErrata
                ' ricalcola i mancanti al cambio di classe
                If MesiMancEcon > 0 And MesiMancEcon < MesiMancTot Then
                    MesiPermanenza = MesiMancEcon
                Else
                    MesiPermanenza = MesiMancTot
                End If
            End If

            ' Moves forward by whole calendar months from the current date.
            DataProssima = DateAdd("m", MesiPermanenza, DataCalcolo)
            CodiceMotivazione = 137
            ' A step past 31 December 1995 is cut back to that date, and its length is recomputed
            ' from the three CalcDiffDate outputs: years × 12 plus months, plus one more when the
            ' day remainder exceeds 15. For example, 1 year 9 months 20 days gives 12 + 9 + 1 = 22
            ' months. The row is then saved with code 109.
            If DataProssima > #12/31/1995# Then

                DataProssima = #12/31/1995#
                CalcDiffDate(DataCalcolo, DataProssima, Mesi2, Giorni2, Giorni3, False)
                If Giorni3 > 15 Then
                    MesiPermanenza = (Mesi2 * 12) + Giorni2 + 1
                Else
                    MesiPermanenza = (Mesi2 * 12) + Giorni2
                End If
                CodiceMotivazione = 109

            End If
            ' Each month of permanence counts as 30 days, matching the 360-day year used
            ' throughout.
            GiorniTot1 = MesiPermanenza * 30
            GiorniTotali = GiorniTotali + GiorniTot1
            DataCalcolo = DataProssima

            'valuta posizione stipendio e calcolo giorni retribuiti a data pre fissata
            ClasseEconomica = 0
            ClasseCSE = ""
            ' Recomputes class, step, months to next change and the next date at the new date from
            ' the enlarged totals.
            If CalcolaPosizStipGiorni(DataCalcolo,
                                      GiorniTotali,
                                      Giornieconomici,
                                      D_CodiceMansione,
                                      ClasseEconomica, ClasseCSE, Scatti, MesiMancTot, MesiMancEcon, DataProssima, ClasseUltima, 0) = False Then
                ClasseCSE = "calcolo non fatto"
            End If
            ' 9-10-2003
            ' correzione per preruoli barrati
            If CodiceMotivazione = 137 And Scatti > 0 Then
                ' An ordinary step row with code 137 becomes 138 when the position carries steps.
                ' Capped rows keep 109.
                CodiceMotivazione = 138

            End If

            ' Legal seniority is the total minus the economic days. ClasseUltima from the position
            ' call is passed as the fifth argument of DividiGiorni.
            DividiGiorni(GiorniTotali - Giornieconomici, AnniGiur, Mesigiur, GiorniGiur, ClasseUltima)
            DividiGiorni(Giornieconomici, AnniEcono, MesiEcono, Giorni, ClasseUltima)

            ' AdPersona is never assigned in this method, so every row from this walk carries a
            ' zero ad personam amount.
            SalvaCarrieraRuolo(DataCalcolo, D_CodiceMansione, ClasseEconomica, ClasseCSE, AnniGiur, Mesigiur, GiorniGiur,
                               AnniEcono, MesiEcono, Scatti, AdPersona, CodiceMotivazione)
        End While
        Return True
    End Function

    ''' <summary>
    ''' Walks class changes from 1996 onward, looping through the MettiinGrado label. Each pass
    ''' saves one row and advances the date and totals by the permanence period. It stops when the
    ''' class reaches 35, when DividiGiorni reports a negative ClasseControllo, or after 49 passes.
    ''' AnniConfermaruolo starts as the mansione code, is the code saved on each row, and switches
    ''' to 12 once the 1 September 2000 branch runs.
    ''' </summary>
    Private Function CalcolaCarrieraDopo96(ByRef DataCalcolo As Date, ByRef DataProssima As Date, ByRef GiorniTotali As Integer, ByRef Giornieconomici As Integer) As Boolean
        Dim ClasseControllo As Integer = 0
        Dim ValoreGiorni As Integer
        Dim ClasseCSE As String = ""
        Dim ClasseUltima, ClasseSucc, CodMans, AnniGiur, Mesigiur, GiorniGiur As Integer
        Dim AnniEcono, AnniEcon, MesiEcon As Integer
        Dim AnniEco, MesiEco, GiorniEco As Integer
        Dim MesiPermanenza As Integer = 0
        Dim Ciclo2 As Integer = 0
        ' Holds the reason code for the next row: 137 for an ordinary step, 115 to enter the 1
        ' September 2000 branch, 114 for the row at 31 August 2000, and 107 for recovery. Each row
        ' consumes it before it is reset.
        Dim _2000_9_1 As Integer = 137
        Dim AdPersonamensile As Decimal = 0
        Dim AnniConfermaruolo As Integer = D_CodiceMansione
        Dim ciclo199 As Boolean = True
        Dim RicalcoloAnniEconomici As Integer
        Dim ClassFunz As Integer


        ' This is a precondition: the walk cannot start before the end of 1995. The status bar
        ' explains the refusal and False is returned.
        If DataCalcolo < #12/31/1995# Then
            Dim s97 As String = "Errore nel calcolo della Carriera dopo 1996"
            Dim StatoBar As Short = 0
            MsgBar(s97, StatoBar)
            Return False
        End If

        ' A walk that starts exactly on 1 September 2000 with mansione 3 goes straight into the
        ' 115 branch on its first pass.
        If DataCalcolo = DateSerial(2000, 9, 1) And AnniConfermaruolo = 3 Then
            _2000_9_1 = 115
        End If

        ' ciclo199 allows the one-time shift of class dates around 2013–2014 below. Employees
        ' entering after 1 January 2014 never get it.
        If CDate(DataImmissioneGiuridica(True)) > DateSerial(2014, 1, 1) Then ciclo199 = False


        Dim RecuperoAnzianita As Boolean = True


        ' A recovery date on or before the end of 1995 was handled by the earlier walk and is
        ' cleared here. A later date leaves RecuperoAnzianita False, so one recovery row is still
        ' pending.
        If DataRecuperoAnzianita <= #12/31/1995# Then
            DataRecuperoAnzianita = DataErrata
        Else
            RecuperoAnzianita = False
        End If

        'inserisce tabella carriera cambio classe tra 1996 e 2000
        ClasseUltima = CalcolaClasseDopo95(DataCalcolo, GiorniTotali, Giornieconomici, AnniConfermaruolo, MesiPermanenza, AnniNellaClasse, _DataProssimoCambioClasse, ClasseSucc, ClasseCSE)
        ' This is a 12-month budget for the 2013–2014 shift. Steps landing in 2013 spend the month
        ' number they land on, and the first step reaching 2014 adds what remains. For example, a
        ' step landing in March 2013 moves 3 months and leaves 9, and the next step in 2014 adds 9
        ' and ends the shift.
        RicalcoloAnniEconomici = 12

MettiinGrado:
        ValoreGiorni = 0
        Ciclo2 = Ciclo2 + 1
        ' Stops after 49 passes with a critical message. It returns True, so callers cannot tell
        ' this case from a normal end.
        If Ciclo2 = 50 Then
            MsgBox("ERRORE: i calcoli sono errati (dopo 95)", MsgBoxStyle.Critical, "Attenzione")
            Return True
        End If


        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'NON TOCCARE SE FUNZIONA
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        If _2000_9_1 = 115 Then
            ' piazza e ricalcola giorni = giorni aumenti + giorni economici + giorni giuridici
            'CODICE MANSIONE VA RICHIAMATO ALL'INIZIO COME D_CODICEMANSIONE
            'IN MODO CHE ABBIA SEMPRE IL VALORE DI PARTENZA DI codice stipendio
            DataCalcolo = DateSerial(2000, 9, 1)
            CodMans = 3
            AnniEcono = 12
            ' 1 ottobre 2000 inserisce tabella carriera

            ' assegna 7/15 alla classe 22
            ' determina assegno complessivo classe.
            DividiGiorni(GiorniTotali - Giornieconomici, AnniGiur, Mesigiur, GiorniGiur)
            DividiGiorni(Giornieconomici, AnniEcon, MesiEcon, Giorni, ClasseControllo)
            'trasforma gli anni e i mesi retribuiti in Assegni familiari annuali
            Dim mesitot As Integer = (Mesigiur + (AnniGiur * 12))
            GiorniRuolo = GiorniGiur
            DividiGiorni(GiorniTotali - Giornieconomici, AnniGiur, Mesigiur, GiorniGiur, ClasseControllo)
            DividiGiorni(Giornieconomici, AnniEcon, MesiEcon, Giorni, ClasseControllo)
            ' 25 - 3 - 2002
            ClassFunz = (AnniEcon * 12) + MesiEcon
            ' Clearing the table first makes Rows(0) below the row produced by this call.
            DsInquadramenti.Tables("InquadroDSGA").Clear()
            Dim InquadramentoFunzione As DataRow = DsInquadramenti.Tables("InquadroDSGA").NewRow

            InquadramentoDSGA(mesitot, GiorniRuolo, ClassFunz, Giorni, CodMans, AnniEcono, DataCalcolo, InquadramentoFunzione, 0)

            ClasseUltima = CInt(DsInquadramenti.Tables("InquadroDSGA").Rows(0)("ClasseDirInf"))
            AdPersonamensile = CDec(DsInquadramenti.Tables("InquadroDSGA").Rows(0)("AdPersona"))

            ' Rebuilds the total days from the returned parts at 30 days a month and 360 a year.
            ' For example, 10 days, 5 months and 12 years give 10 + 150 + 4320 = 4480.
            GiorniTotali = CInt(DsInquadramenti.Tables("InquadroDSGA").Rows(0)("GiorniTot"))
            GiorniTotali = CInt(GiorniTotali + DsInquadramenti.Tables("InquadroDSGA").Rows(0)("MesiTot") * 30)
            GiorniTotali = CInt(GiorniTotali + DsInquadramenti.Tables("InquadroDSGA").Rows(0)("AnniTot") * 360)
            DividiGiorni(GiorniTotali - Giornieconomici, AnniGiur, Mesigiur, GiorniGiur, ClasseControllo)

            ClasseCSE = "NN"

            ' Saves the 1 September 2000 row with code 115. ValoreGiorni is 0 here, so the row's
            ' step field is 0.
            SalvaCarrieraRuolo(DataCalcolo, AnniConfermaruolo, ClasseUltima, ClasseCSE, AnniGiur, Mesigiur, GiorniGiur,
                               AnniEcon, MesiEcon, ValoreGiorni, AdPersonamensile, _2000_9_1)
            ' Resetting the code and the ad personam amount keeps them from repeating on later
            ' rows.
            _2000_9_1 = 137
            AdPersonamensile = 0
            DataProssima = CDate(DsInquadramenti.Tables("InquadroDSGA").Rows(0)("DataProssimocambio"))

            ' Whole calendar months to the next change date from InquadroDSGA, at 30 days each.
            ' The rows after this are saved under mansione code 12.
            MesiPermanenza = DateDiff("m", DataCalcolo, DataProssima)

            GiorniTotali = GiorniTotali + (MesiPermanenza * 30)

            DataCalcolo = DataProssima
            AnniConfermaruolo = 12
        Else

            ' This handles a mansione-3 walk that has already passed 31 August 2000. The days
            ' beyond that date are removed from both totals, with economic days floored at zero,
            ' and the date is moved back. For example, 0 years 6 months 1 day removes 181 days.
            ' The row saved at 31 August 2000 carries code 114.
            If AnniConfermaruolo = 3 And DataCalcolo > DateSerial(2000, 8, 31) Then
                CalcDiffDate(DateSerial(2000, 8, 31), DataCalcolo, AnniEco, MesiEco, GiorniEco, False)

                Dim giorliDiff As Integer = ((AnniEco * 12) * 30) + (MesiEco * 30) + GiorniEco
                ' giorni prima del 1 settembre 2000 sono già calcoati, quindi deve porre al cacolo dsga 
                ' la maturazione giuridica ed economica
                GiorniTotali = GiorniTotali - giorliDiff
                Giornieconomici = Giornieconomici - giorliDiff
                If Giornieconomici < 0 Then Giornieconomici = 0


                DataCalcolo = DateSerial(2000, 8, 31)
                _2000_9_1 = 114
            End If
        End If

        ' This is the normal work of every pass: find the class at DataCalcolo, split the totals
        ' and save the row under the current reason code.
        ClasseUltima = CalcolaClasseDopo95(DataCalcolo, GiorniTotali, Giornieconomici, AnniConfermaruolo, MesiPermanenza, AnniNellaClasse, _DataProssimoCambioClasse, ClasseSucc, ClasseCSE)

        DividiGiorni(GiorniTotali - Giornieconomici, AnniGiur, Mesigiur, GiorniGiur, ClasseControllo)
        DividiGiorni(Giornieconomici, AnniEcon, MesiEcon, Giorni, ClasseControllo)


        SalvaCarrieraRuolo(DataCalcolo, AnniConfermaruolo, ClasseUltima, ClasseCSE, AnniGiur, Mesigiur, GiorniGiur,
                           AnniEcon, MesiEcon, ValoreGiorni, AdPersonamensile, _2000_9_1)

        ' verifica ultima classe DSGA e uscita 
        If Val(ClasseUltima) >= 35 Then Return True
        If ClasseControllo < 0 Then Return True


        'verifica l'ultima anzianità in ogni singola classe economica

        If _2000_9_1 = 114 Then
            ' After the 114 row, the next pass runs the 1 September 2000 branch with mansione 12.
            ' One day is added and there is no permanence period.
            DataProssima = DateSerial(2000, 9, 1)
            GiorniTotali = GiorniTotali + 1
            MesiPermanenza = 0
            _2000_9_1 = 115
            AnniConfermaruolo = 12
        Else
            ' Handles a pending recovery date that falls inside this step. A 107 row is saved at
            ' that date, with totals from GiorniCompletaAnzianita plus the economic days, after
            ' which the economic days become zero. The step below then counts from the recovery
            ' date.
            If DataCalcolo.AddMonths(MesiPermanenza) > DataRecuperoAnzianita And RecuperoAnzianita = False Then
                _2000_9_1 = 107
                DataCalcolo = DataRecuperoAnzianita
                GiorniTotali = GiorniCompletaAnzianita(AnniConfermaruolo) + Giornieconomici
                Giornieconomici = 0
                ClasseUltima = CalcolaClasseDopo95(DataRecuperoAnzianita, GiorniTotali, Giornieconomici, AnniConfermaruolo, MesiPermanenza, AnniNellaClasse, _DataProssimoCambioClasse, ClasseSucc, ClasseCSE)
                DividiGiorni(GiorniTotali - Giornieconomici, AnniGiur, Mesigiur, GiorniGiur, ClasseControllo)
                DividiGiorni(Giornieconomici, AnniEcon, MesiEcon, Giorni, ClasseControllo)
                SalvaCarrieraRuolo(DataRecuperoAnzianita, AnniConfermaruolo, ClasseUltima, ClasseCSE, AnniGiur, Mesigiur, GiorniGiur,
                                   AnniEcon, MesiEcon, ValoreGiorni, AdPersonamensile, _2000_9_1)
                RecuperoAnzianita = True
                DataRecuperoAnzianita = DataErrata
                _2000_9_1 = 137
            End If

            DataProssima = DateAdd("m", MesiPermanenza, DataCalcolo)
            _2000_9_1 = 137
            ' The first step reaching 1 January 2014 is pushed forward by the unspent months of
            ' the 12-month budget, and the shift then ends.
            If DataProssima >= DateSerial(2014, 1, 1) And ciclo199 = True Then
                DataProssima = DataProssima.AddMonths(RicalcoloAnniEconomici)
                ciclo199 = False
            Else
                ' A step landing on or after 1 February 2013 is pushed forward by as many months
                ' as its month number. For example, a July date moves 7 months, and the budget
                ' drops by 7.
                If DataProssima >= DateSerial(2013, 2, 1) And ciclo199 = True Then
                    Dim x As Integer = DataProssima.Month
                    DataProssima = DataProssima.AddMonths(x)
                    RicalcoloAnniEconomici = RicalcoloAnniEconomici - x
                End If
            End If
        End If
        DataCalcolo = DataProssima

        '*********************************************************
        ' per effetto delle nuove posizione possono maturare altri aumenti
        ValoreGiorni = MesiPermanenza * 30
        GiorniTotali = GiorniTotali + ValoreGiorni
        '**
        DividiGiorni(GiorniTotali, Anni, Mesi, Giorni, ClasseControllo)

        ' Loops back until one of the exit conditions above is met.
        GoTo MettiinGrado

    End Function
    ''' <summary>
    ''' Rebuilds the career only from 1 September 2000, under mansione code 12 with a first row
    ''' coded 115, using the same class-by-class loop as CalcolaCarrieraDopo96. The totals are
    ''' updated by reference. A recovery date after 1995 adds one 107 row, and the first step
    ''' reaching 2013 is pushed forward by one year. Exits are the same: class 35 or above, a
    ''' negative ClasseControllo, or 49 passes.
    ''' </summary>
    Friend Function CalcolaCarrieraDSGA_2000(ByRef GiorniTotali As Integer, ByRef Giornieconomici As Integer) As Boolean
        Dim DataCalcolo As Date = DateSerial(2000, 9, 1)
        Dim _2000_9_1 As Integer = 115
        Dim DataProssima As Date
        Dim ClasseCSE As String = ""
        Dim ClasseUltima, ClasseSucc As Integer
        Dim AnniGiur, Mesigiur, GiorniGiur As Integer
        Dim AnniEco, MesiEco As Integer
        Dim ValoreGiorni As Integer
        Dim Ciclo2 As Integer = 0
        Dim ciclo2000 As Boolean = True
        Dim Motivazione As Integer
        Dim AdPersonamensile As Decimal = 0
        Dim MesiPermanenza As Integer = 0
        Dim AnniConfermaruolo As Integer = 12
        Motivazione = 115

        'inserisce tabella carriera cambio classe tra 1996 e 2000'

        TabellaCarriera.Clear()

MettiinGrado:
        ' ClasseControllo is reset on each pass, so only this pass's DividiGiorni calls can
        ' trigger the exit below.
        Dim ClasseControllo As Integer = 0
        ValoreGiorni = 0
        Ciclo2 = Ciclo2 + 1
        If Ciclo2 = 50 Then
            MsgBox("ERRORE: i calcoli sono errati (dopo 95)", MsgBoxStyle.Critical, "Attenzione")
            Return True
        End If

        'verifica classe inquadramento DSGA resettando anni nella classe iniziale zero
        ClasseUltima = CalcolaClasseDopo95(DataCalcolo, GiorniTotali, Giornieconomici, AnniConfermaruolo, MesiPermanenza, AnniNellaClasse, _DataProssimoCambioClasse, ClasseSucc, ClasseCSE)
        DividiGiorni(GiorniTotali - Giornieconomici, AnniGiur, Mesigiur, GiorniGiur, ClasseControllo)
        DividiGiorni(Giornieconomici, AnniEco, MesiEco, Giorni, ClasseControllo)
        SalvaCarrieraRuolo(DataCalcolo, AnniConfermaruolo, ClasseUltima, ClasseCSE, AnniGiur, Mesigiur, GiorniGiur,
                           AnniEco, MesiEco, ValoreGiorni, AdPersonamensile, Motivazione)

        ' verifica ultima classe DSGA e uscita 
        If Val(ClasseUltima) >= 35 Then Return True
        If ClasseControllo < 0 Then Return True

        'verifica l'ultima anzianità in ogni singola classe economica

        If Motivazione = 114 Then
            DataProssima = DateSerial(2000, 9, 1)
            GiorniTotali = GiorniTotali + 1
            MesiPermanenza = 0

            Motivazione = 115
        Else

            ' The recovery row uses the base mansione code rather than 12, and clearing
            ' DataRecuperoAnzianita keeps it to one row.
            If DataCalcolo.AddMonths(MesiPermanenza) > DataRecuperoAnzianita And DataRecuperoAnzianita > #12/31/1995# Then

                Motivazione = 107
                DataCalcolo = DataRecuperoAnzianita
                GiorniTotali = GiorniCompletaAnzianita(D_CodiceMansione)
                Giornieconomici = 0
                ClasseUltima = CalcolaClasseDopo95(DataRecuperoAnzianita, GiorniTotali, Giornieconomici, D_CodiceMansione, MesiPermanenza, AnniNellaClasse, _DataProssimoCambioClasse, ClasseSucc, ClasseCSE)
                DividiGiorni(GiorniTotali - Giornieconomici, AnniGiur, Mesigiur, GiorniGiur, ClasseControllo)
                DividiGiorni(Giornieconomici, AnniEco, MesiEco, Giorni, ClasseControllo)
                SalvaCarrieraRuolo(DataRecuperoAnzianita, D_CodiceMansione, ClasseUltima, ClasseCSE, AnniGiur, Mesigiur, GiorniGiur,
                                   AnniEco, MesiEco, ValoreGiorni, AdPersonamensile, Motivazione)
                DataRecuperoAnzianita = DataErrata
                Motivazione = 137

            End If

            DataProssima = DateAdd("m", MesiPermanenza, DataCalcolo)
            Motivazione = 137

            ' The one-year shift is applied once, on the first step that reaches 1 January 2013 or
            ' later.
            If DataProssima >= DateSerial(2013, 1, 1) And ciclo2000 = True Then
                DataProssima = DataProssima.AddYears(1)
                ciclo2000 = False
            End If
        End If

        DataCalcolo = DataProssima

        '////////////////////////////////////////////////////////////////////////////////////////
        ' PER EFFETTO DELLE NUOVE POSIZIONI POSSONO MATURARE ALTRI AUMENTI
        '\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\
        ValoreGiorni = MesiPermanenza * 30
        ' Adds 30 days per month of the step just taken before the next class lookup.
        GiorniTotali = GiorniTotali + ValoreGiorni
        DividiGiorni(GiorniTotali, Anni, Mesi, Giorni, ClasseControllo)
        GoTo MettiinGrado
    End Function

    ''' <summary>
    ''' Turns the career rows into yearly salary rows in RiepilogoImportiStipendi. It copies the
    ''' career rows and adds the dates on which the salary tables change. It then carries career
    ''' data forward onto those added dates, and prices every row from the Imp* lookups. Errors go
    ''' to the handler at the end, which shows them and resumes at the next statement, so one
    ''' failing row does not stop the rest. It returns False without rows when DatiCarriera is empty
    ''' or for mansione 13 and 14.
    ''' </summary>
    Friend Function CalcolaStipendiCarriera() As Boolean
        Dim Adpersonam As Decimal
        Dim ClasseStip, Posizione, ClasseFunzione, MansStip, PeriodoA As Integer
        Dim Motiv As Integer
        Dim StipendiValido, InizioStip As Date
        Dim OreMans As Integer

        ' prendiamo tutte le date in cui ci sono state variazioni sullo stipendio
        '---------------------------------------------------------------------------------
        On Error GoTo errore
        DsCarriera.RiepilogoImportiStipendi.Clear()
        '********************************

        If DsCarriera.DatiCarriera.Rows.Count = 0 Then
            Dim Messaggio As String
            Dim StatusBar As Short

            Messaggio = "Errore: Manca carriera, stipendi non calcolati"
            StatusBar = 0
            MsgBar(Messaggio, StatusBar)
            Return False
        End If
        MansStip = D_CodiceMansione
        Dim CodDip As String = DatiAnagrafe.CodiceDipende

        ' Exit Function returns the default False after the summary table has already been
        ' cleared.
        If MansStip = 13 Or MansStip = 14 Then Exit Function
        'totale generale
        Dim TabellaCarrieraSort As New DataView(TabellaCarriera)
        ' With an ascending sort, InizioStip takes the latest career date and FineStip the
        ' earliest.
        TabellaCarrieraSort.Sort = "DataCorrente ASC"
        InizioStip = CDate(TabellaCarrieraSort(TabellaCarrieraSort.Count - 1)("DataCorrente"))
        Dim FineStip = TabellaCarrieraSort(0)("Datacorrente")

        Dim RiepilogoImportiStipendi As New DataView(DsCarriera.RiepilogoImportiStipendi)
        RiepilogoImportiStipendi.Sort = "DataCorrente ASC"

        Dim CodMotiv As Integer = 0
        ' Career rows become summary rows, except codes 5, 9, 49 and 50. The monthly ad personam
        ' amount is multiplied by 12, a null becomes 0, and the class-year column also fills
        ' classefunzione.
        For Each OriginalDr As DataRowView In TabellaCarrieraSort
            Dim DRS As DataRow

            CodMotiv = OriginalDr("CodiceMotivazione")
            Dim DataOrig As Date = OriginalDr("DataCorrente")
            Select Case CodMotiv

                Case 5, 9, 49, 50
                    'non fare nessuna riga di stipendio in quella data
                Case Else
                    'cerca in DsCarriera riga con codice motivazione
                    DRS = DsCarriera.RiepilogoImportiStipendi.NewRow

                    DRS("CodiceDipende") = CodDip
                    DRS("CodiceMotivazione") = OriginalDr("CodiceMotivazione")
                    DRS("DataCorrente") = OriginalDr("DataCorrente")

                    DRS("annoclassestipendio") = OriginalDr("annoclassestip")
                    DRS("posizionestipendio") = OriginalDr("scattostip")
                    DRS("classefunzione") = OriginalDr("annoclassestip")
                    DRS("CodiceMansione") = OriginalDr("mansionestipendio")
                    DRS("orecontratto") = OriginalDr("oremansione")
                    If Not IsDBNull(OriginalDr("adpersonam")) Then
                        DRS("adpersonam") = OriginalDr("adpersonam") * 12
                    Else
                        DRS("adpersonam") = 0
                    End If
                    DsCarriera.RiepilogoImportiStipendi.Rows.Add(DRS)
            End Select
        Next
        Dim datacheck As Date = CDate(FineStip)
        ' Selects salary-table dates from the earliest career date inclusive to the latest
        ' exclusive, written in the invariant month/day/year form that DataTable expressions
        ' expect.
        Dim Filter As String = "DataInizio >= #" & datacheck.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# AND DataInizio < #" & InizioStip.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        Dim _DrS() As DataRow = DsStipendi.Tables("QDateStipendi").Select(Filter)

        For Each dr As DataRow In _DrS
            ' The strict test drops a salary-table date equal to the first career date, which the
            ' filter's >= would otherwise keep.
            If dr("Datainizio") > FineStip Then
                Motiv = 31
                Dim dataCorr As Date = dr("Datainizio")
                AggiornaDateInTabellaRiepilogoStipendi(dataCorr, Motiv)
            End If
        Next

        Dim DataIn As Date = CDate(FineStip)
        ' Fixed dates are offered regardless of the filter window.
        ' AggiornaDateInTabellaRiepilogoStipendi then drops any date on or before 31 December 1992
        ' and any date already present.
        If DateSerial(1992, 9, 1) > FineStip Then
            Motiv = 32
            AggiornaDateInTabellaRiepilogoStipendi(DateSerial(1992, 9, 1), Motiv)
        End If

        If DateSerial(2002, 1, 1) > FineStip Then
            Motiv = 44
            AggiornaDateInTabellaRiepilogoStipendi(DateSerial(2002, 1, 1), Motiv)
        End If

        _DrS = DsStipendi.Tables("QDateVacaAumenti").Select(Filter)
        For Each dr As DataRow In _DrS
            If dr("Datainizio") > FineStip Then
                ' Increases of type "Au" become code 33 and "Va" code 34. Any other type gets 35
                ' and is not added.
                If dr("TipoAumento") = "Au" Then
                    Motiv = 33
                Else
                    If dr("TipoAumento") = "Va" Then
                        Motiv = 34
                    Else
                        Motiv = 35

                    End If
                End If
                If Not Motiv = 35 Then
                    Dim dataAu As Date = dr("Datainizio")
                    AggiornaDateInTabellaRiepilogoStipendi(dataAu, Motiv)
                End If

            End If
        Next
        _DrS = DsStipendi.Tables("QDateCompensoAggiuntivo").Select(Filter)
        For Each dr As DataRow In _DrS
            If dr("Datainizio") > FineStip Then
                Motiv = 40
                Dim F40 As Date = CDate(dr("Datainizio"))
                AggiornaDateInTabellaRiepilogoStipendi(F40, Motiv)
            End If
        Next
        _DrS = DsStipendi.Tables("QDateContingenza").Select(Filter)
        For Each dr As DataRow In _DrS
            If dr("Datainizio") > FineStip Then
                Motiv = 36

                Dim F36 As Date = CDate(dr("Datainizio"))
                AggiornaDateInTabellaRiepilogoStipendi(F36, Motiv)
            End If
        Next
        Dim CodCategStip As String = ""
        ' Rows are read in ascending date order. Career rows (codes 1, 4, 30 and 100 or above) set
        ' the current class, position, function class, mansione and ad personam amount. Rows with
        ' code 3 are left alone, and every other row receives the current values. For example, a
        ' career row on 1/9/1998 in class 9 gives an added 1/1/1999 row class 9.
        For Each DRTab As DataRowView In RiepilogoImportiStipendi

            CodMotiv = CInt(DRTab("CodiceMotivazione"))
            DatiMotivazione(CodMotiv, CodCategStip)
            DRTab("codiceDipende") = CodDip

            Select Case CodMotiv

                Case 1, 4, 30, Is >= 100
                    ClasseStip = DRTab("Annoclassestipendio")
                    Posizione = DRTab("posizionestipendio")
                    ClasseFunzione = DRTab("classefunzione")
                    OreMans = DRTab("CodiceMansione")
                    Adpersonam = DRTab("adpersonam")

                Case 3
                Case Else
                    DRTab("annoclassestipendio") = ClasseStip
                    DRTab("posizionestipendio") = Posizione
                    DRTab("classefunzione") = ClasseFunzione
                    DRTab("CodiceMansione") = OreMans
                    ' Because the carried variable itself is converted, every later added row also
                    ' gets the converted value. For example, 1,936,270 becomes 1000 and stays
                    ' 1000.
                    If DateValue(DRTab("DataCorrente")) = DateValue("01/01/2002") And Adpersonam > 1000 Then
                        ' trasformazione lire in euro 01/01/2002
                        Adpersonam = Adpersonam / 1936.27
                    End If

                    DRTab("adpersonam") = Adpersonam
            End Select

        Next
        'calcolo importi relativi ai sottoparametri
        For Each DRTab As DataRowView In RiepilogoImportiStipendi
            CodMotiv = DRTab("codiceMotivazione")
            ' MansStip is reused to hold the row's class year and OreMans the mansione code. Both
            ' are passed as the first two arguments of ImpStipendi.
            MansStip = DRTab("annoClasseStipendio")
            StipendiValido = DRTab("DataCorrente")
            OreMans = DRTab("CodiceMansione")
            PeriodoA = DRTab("PosizioneStipendio")
            ClasseFunzione = DRTab("ClasseFunzione")

            Dim ImportoStip As Decimal
            Dim Contingenza As Decimal
            Dim MensilizzoCont As Integer
            ImportoStip = ImpStipendi(MansStip, OreMans, StipendiValido)

            ImportoStip = ImportoStip + ImpAumentiStip(StipendiValido, OreMans, PeriodoA, 1)
            Contingenza = ImpContingenza(OreMans, StipendiValido, MensilizzoCont)
            ' From 1 July 2003 the contingency is taken out of the stored salary and kept in its
            ' own column; the total below adds it back. For example, a salary of 20000 with a
            ' contingency of 6000 stores 14000 and totals 20000, while earlier rows store 20000
            ' and total 26000.
            If StipendiValido < DateSerial(2003, 7, 1) Then
                DRTab("stipendio") = ImportoStip
            Else
                DRTab("stipendio") = ImportoStip - Contingenza
            End If
            DRTab("Contingenza") = Contingenza

            ' Rows up to 2 January 1996 get the function allowance. Rows from 1 January 1999 get
            ' the additional pay and the equalisation element, each multiplied by 12. Rows in
            ' between get zero for all three.
            If StipendiValido <= #12/31/1995#.AddDays(2) Then
                DRTab("IndennitaFunzione") = ImpFunzione(ClasseFunzione, OreMans, StipendiValido) + ImpAumentiFunz(StipendiValido, OreMans, PeriodoA)
                DRTab("CompensoAggiuntivo") = 0

            Else
                'aggiunge il compenso aggiuntivo
                'se troviamo nulla fa un controllo in piu
                If StipendiValido >= DateSerial(1999, 1, 1) Then
                    DRTab("IndennitaFunzione") = 0
                    DRTab("CompensoAggiuntivo") = ImpCompAggiuntivo(StipendiValido, MansStip, OreMans) * 12
                    DRTab("ElementoPerequativo") = ImpElementoPerequativo(StipendiValido, MansStip, OreMans) * 12
                Else
                    DRTab("CompensoAggiuntivo") = 0
                    DRTab("ElementoPerequativo") = 0
                    DRTab("IndennitaFunzione") = 0

                End If
            End If

            Dim DataLU As Date = DataErrata

            ' Rows before 2002 are marked "L" in Valuta; later rows leave the column unset.
            If StipendiValido < #1/1/2002# Then
                DRTab("Valuta") = "L"
            End If

            DRTab("ImportoFisso") = ImportiFissi(OreMans, StipendiValido)
            Dim CodicePerVacaAu As String = ""

            ' VacanzAumento returns an amount and a label. The label decides whether the amount
            ' goes to Vacanza, to Aumento, or to neither.
            Dim ImportoVacaAu As Decimal = VacanzAumento(StipendiValido, MansStip, OreMans, CodicePerVacaAu)

            Select Case CodicePerVacaAu

                Case "Aumento"
                    DRTab("Vacanza") = 0
                    DRTab("Aumento") = ImportoVacaAu

                Case "Vacanza Contr."
                    DRTab("Vacanza") = ImportoVacaAu
                    DRTab("Aumento") = 0

                Case Else
                    DRTab("Vacanza") = 0
                    DRTab("Aumento") = 0

            End Select

            Dim ImportoTotale As Decimal

            ' The total adds each component only when it is not DBNull. The base salary is read
            ' without that check.
            ImportoTotale = DRTab("stipendio")

            If Not IsDBNull(DRTab("Contingenza")) Then
                ImportoTotale = ImportoTotale + DRTab("Contingenza")
            End If

            If Not IsDBNull(DRTab("IndennitaFunzione")) Then
                ImportoTotale = ImportoTotale + DRTab("IndennitaFunzione")
            End If
            If Not IsDBNull(DRTab("CompensoAggiuntivo")) Then
                ImportoTotale = ImportoTotale + DRTab("CompensoAggiuntivo")
            End If

            If Not IsDBNull(DRTab("ElementoPerequativo")) Then
                ImportoTotale = ImportoTotale + DRTab("ElementoPerequativo")
            End If

            If Not IsDBNull(DRTab("AdPersonam")) Then
                ImportoTotale = ImportoTotale + DRTab("AdPersonam")
            End If
            If Not IsDBNull(DRTab("ImportoFisso")) Then
                ImportoTotale = ImportoTotale + DRTab("ImportoFisso")
            End If


            If Not IsDBNull(DRTab("Vacanza")) Then
                ImportoTotale = ImportoTotale + DRTab("Vacanza")
            End If
            If Not IsDBNull(DRTab("Aumento")) Then
                ImportoTotale = ImportoTotale + DRTab("Aumento")
            End If

            DRTab("Totale") = ImportoTotale

        Next
        Return True

' Resume Next continues with the statement after the one that failed, so a failure leaves that
' field unset and processing goes on.
errore:
        Dim tge As Integer = Err.Number
        ShowError()
        Resume Next

    End Function
    ''' <summary>
    ''' Adds a summary row for a salary-table date unless that date is unusable or already present.
    ''' It returns True only when a row is added. Dates on or before 31 December 1992 and reason 9
    ''' are ignored. The new row carries only the employee code, the date and the reason; the
    ''' fill-forward loop in CalcolaStipendiCarriera supplies the rest.
    ''' </summary>
    Private Function AggiornaDateInTabellaRiepilogoStipendi(ByVal [Datacorrente] As Date, ByVal Motivazione As Integer) As Boolean

        Dim DC As Date
        Dim DRDV As DataRow
        Dim DRS As DataView

        Select Case Motivazione
            Case 9
                Exit Function
        End Select

        If Motivazione = 9 Then Exit Function

        If Datacorrente <= #12/31/1992# Then Exit Function

        DC = CDate([Datacorrente])
        ' With an empty table there is nothing to search, so the row is added straight away.
        If DsCarriera.RiepilogoImportiStipendi.Rows.Count = 0 Then GoTo aggiungi
        Dim Filter As String = "Datacorrente" & " = #" & DC & "#"
        ' quindi inserisce solo nuove date
        DRS = New DataView(DsCarriera.RiepilogoImportiStipendi)
        ' DataView.Find needs a sort on the searched column and returns -1 when no row has that
        ' exact date.
        DRS.Sort = "Datacorrente"
        Dim Find As Integer = DRS.Find(DC)
        'cerca 
        If Find < 0 Then GoTo Aggiungi
        Exit Function
Aggiungi:
        DRDV = DsCarriera.RiepilogoImportiStipendi.NewRow
        ' The class field is written here, but CalcolaStipendiCarriera overwrites this column with
        ' the registry code afterwards.
        DRDV("CodiceDipende") = CodiceDipende
        DRDV("DataCorrente") = Datacorrente
        DRDV("codiceMotivazione") = Motivazione
        DsCarriera.RiepilogoImportiStipendi.Rows.Add(DRDV)
        Return True
    End Function
    ''' <summary>
    ''' Computes the total and legal seniority days held at 31 December 1995 from the confirmation
    ''' date and returns them through the two ByRef outputs. The pre-service period is first
    ''' evaluated by ValutaPeriodoPreruolo. InquadramentoDopoConfermaRuolo then supplies both day
    ''' counts, which are copied to the outputs.
    ''' </summary>
    Private Sub AnzianitaPossedutaFine95(ByVal _DataImGiuridica As Date, ByVal _DataImEconomica As Date, ByVal CodMans As Integer, ByVal _GiorniTotPrer As Integer, ByVal _GiorniMaggiorazione As Integer, ByRef GiorniTot95 As Integer, ByRef GiorniGiur95 As Integer)
        Dim GiorniTotBreve As Short = 0
        Dim MesiDiffGiur As Short = 0
        Dim GiorniDiffGiur As Short = 0
        Dim GiorniGiurBreve As Short = 0
        Dim GiorniDopoConferma As Integer = 0
        Dim ClasseDoppia As Integer = 0
        Dim DataCambioOld As Date

        Dim mansstip As Integer = CodMans
        Try

        Catch ex As Exception
            Dim SBar As String = "Errore nei dati  - Calcoli non effettuati"
            Dim Nstatus As Short = 0
            MsgBar(SBar, Nstatus)
            Exit Sub
        End Try
        ' The seniority is measured up to the last day of 1995.
        DataCambioOld = #12/31/1995#

        ' qui controlla il completamnto del primo anno del docente
        ValutaPeriodoPreruolo(_GiorniTotPrer, GiorniDopoConferma)
        GiorniTotBreve = CShort(_GiorniTotPrer + _GiorniMaggiorazione)

        ' The Short locals are passed to ByRef Integer parameters, so VB copies the results back
        ' into them after the call. Both therefore hold InquadramentoDopoConfermaRuolo's figures
        ' below.
        If InquadramentoDopoConfermaRuolo(DataConfermainruolo, DataCambioOld, CByte(mansstip), GiorniTotBreve, GiorniGiurBreve) = True Then

            'troviamo giorni totali e giorni economici
            Dim AnniFinale, mesifinale, giorniFinale As Integer

            DividiGiorni(GiorniTotBreve, AnniFinale, mesifinale, giorniFinale)
            If giorniFinale > 15 Then
                giorniFinale = 0
                mesifinale = mesifinale + 1
                If mesifinale > 12 Then
                    mesifinale = 0
                    AnniFinale = AnniFinale + 1
                End If
            End If
            'troviamo giorni totali e giorni economici
            Dim AnniFinaleE, mesifinaleE, giorniFinaleE As Integer

            DividiGiorni(GiorniGiurBreve, AnniFinaleE, mesifinaleE, giorniFinaleE)
            If giorniFinaleE > 15 Then
                giorniFinaleE = 0
                mesifinaleE = mesifinaleE + 1
                If mesifinaleE > 12 Then
                    mesifinaleE = 0
                    AnniFinaleE = AnniFinaleE + 1
                End If
            End If

            'troviamo differenza tra totale giorni e giorni economici
            Dim AnniFinaleG, mesifinaleG, giorniFinaleG As Integer

            DividiGiorni(CShort(GiorniTotBreve - GiorniGiurBreve), AnniFinaleG, mesifinaleG, giorniFinaleG)

            If giorniFinaleG > 15 Then
                giorniFinaleG = 0
                mesifinaleG = mesifinaleG + 1
                If mesifinaleG > 12 Then
                    mesifinaleG = 0
                    AnniFinaleG = AnniFinaleG + 1
                End If
            End If

            GiorniGiur95 = GiorniGiurBreve
            GiorniTot95 = GiorniTotBreve
        End If
    End Sub

    ''' <summary>
    ''' Appends one career row and returns True even if saving fails; failures are reported through
    ''' MostraErrore. The total seniority combines both legal and economic years and months into
    ''' whole years plus leftover months, ignoring days. For example, legal 3 years 8 months and
    ''' economic 1 year 6 months give 8 + 6 + 48 = 62 months, stored as 5 years 2 months.
    ''' </summary>
    Function SalvaCarrieraRuolo(ByVal DataCalcolo As Date, _
                                     ByVal CodiceMansione As Integer, _
                                     ByVal AnnoClasse As Integer, _
                                     ByVal NomeClasse As String, _
                                     ByVal AnniGiuridici As Integer, _
                                     ByVal MesiGiuridici As Integer, _
                                     ByVal GiorniGiuridici As Integer, _
                                     ByVal AnniEconomici As Integer, _
                                     ByVal MesiEconomici As Integer, _
                                     ByVal Scatti As Integer, _
                                     ByVal Adpersonam As Decimal, _
                                     ByVal CodiceMotivazione As Integer) _
                                     As Boolean
        Dim MesiTot As Integer = MesiGiuridici + MesiEconomici + ((AnniEconomici + AnniGiuridici) * 12)
        Dim AnniTot As Integer = MesiTot \ 12
        MesiTot = MesiTot Mod 12
        Dim OreSett As String = ""
        Dim OreMansione As String = ""
        Dim OreAsett As Integer = 0

        Try

            ' DatiMansione supplies the mansione's name and weekly hours for this code. The hours
            ' fill both OreMansione and OreFatte.
            DatiMansione(CodiceMansione, OreMansione, OreAsett, "")
            Dim RigaCarriera As DataRow = TabellaCarriera.NewRow
            With RigaCarriera
                .Item("CodiceDipende") = CodiceDipende
                .Item("Datacorrente") = DataCalcolo
                .Item("CodiceMotivazione") = CodiceMotivazione
                .Item("MansioneStipendio") = CodiceMansione
                .Item("Mansione") = OreMansione
                .Item("AnnoClasseStip") = AnnoClasse
                .Item("NomeClasseStip") = NomeClasse
                .Item("ScattoStip") = Scatti
                .Item("AnniTotali") = AnniTot
                .Item("MesiTotali") = MesiTot
                ' The total days column is always stored as 0, because the total is kept only in
                ' years and months.
                .Item("GiorniTotali") = 0
                .Item("AnniGiuridici") = AnniGiuridici
                .Item("MesiGiuridici") = MesiGiuridici
                .Item("GiorniGiuridici") = GiorniGiuridici
                .Item("AnniEconomici") = AnniEconomici
                .Item("MesiEconomici") = MesiEconomici
                .Item("OreMansione") = OreAsett
                .Item("OreFatte") = OreAsett
                .Item("Adpersonam") = Adpersonam
            End With
            TabellaCarriera.Rows.Add(RigaCarriera)
            ' AcceptChanges after each add leaves the table with no pending changes, so nothing
            ' here depends on row states.
            TabellaCarriera.AcceptChanges()
        Catch ex As ConstraintException
            ' A ConstraintException from the table's constraints is reported like any other error,
            ' and the row is not added.
            MostraErrore(ex, "Salvataggio carriera", "")
        Catch ex As Exception
            Dim T As String = ex.ToString
            MostraErrore(ex, "Salvataggio carriera", "")
        End Try

        Return True

    End Function
    ''' <summary>
    ''' Returns the total and legal seniority days at _DataCalcolo, measured from confirmation at 30
    ''' days a month and 360 a year. It always returns True. The total adds the elapsed days to the
    ''' base total at confirmation, and the legal figure is that total minus the economic days. When
    ''' economic days exist and the legal part already passes ControllaAnzianitaGiuridica, the whole
    ''' total counts as legal. For example, 2 years 4 months elapsed plus 200 days gives 1040; with
    ''' 300 economic days the legal figure is 740.
    ''' </summary>
    Function InquadramentoDopoConfermaRuolo(ByVal _DataConfermaInRuolo As Date, _
                                                   ByVal _DataCalcolo As Date, _
                                                   ByVal Mansione As Byte, _
                                                   ByRef GiorniTotali As Integer, _
                                                   ByRef GiorniGiuridici As Integer) _
                                                   As Boolean

        Dim Anni, mesi, Giorni As Integer

        CalcDiffDate(_DataConfermaInRuolo, _DataCalcolo, Anni, mesi, Giorni, False)

        Dim GiorniDifferenza As Integer = Anni * 360 + mesi * 30 + Giorni
        GiorniTotali = GiorniDifferenza + GiorniTotConfermaRuolo
        Dim Giuridica As Integer = GiorniTotali - GiorniTotEconomiciConfermaRuolo

        If GiorniTotEconomiciConfermaRuolo > 0 Then
            If ControllaAnzianitaGiuridica(Mansione, Giuridica, #1/1/1900#) = True Then
                GiorniGiuridici = GiorniTotali
            Else
                GiorniGiuridici = Giuridica
            End If
        Else
            GiorniGiuridici = Giuridica
        End If

        Return True
    End Function
    ''' <summary>
    ''' Fills RigaInquadro96 with the placement at 1 January 1996 for seniority expressed in months
    ''' at the end of 1995. It writes the 1995 and 1996 positions, salaries, ad personam amount and
    ''' next change date. When more than two years remain to the next change, it also computes the
    ''' 1996 and 1997 rateo amounts. Mansione 10 to 13, a negative month count and 1 to 12 months
    ''' leave the row untouched; a count of 0 goes through.
    ''' </summary>
    Public Sub EldazaInquadramento96(ByVal MansioneStipendio95 As Byte, _
                                   ByVal MansioneFunzione95 As Integer, _
                                   ByVal Mesitotali95 As Integer, _
                                   ByVal MesiEconomici95 As Integer, _
                                   ByVal MesiFunzione95 As Integer, _
                                   ByRef RigaInquadro96 As DataRow)

        Dim ClasseSucc96, AnniClasse96, AnniNellaClasse As Integer
        Dim ScattoCorr As Integer
        Dim TariffScatto96Annuale As Single
        Dim DataProssimo96, DataRif96 As Date
        Dim NomeClasseStip96 As String = ""
        Dim ClasseCSE As String = ""
        Dim AnniEco95, Scatto95, MesiMancTot95, MesiMancEcon95 As Integer
        Dim ClasseFunz95, GiorniFunz, MesiMancTotFunz, MesiMancEconFunz As Integer
        Dim Festivita As Integer
        Dim PosizioneCSE As Integer
        Dim StipDoppia96 As Decimal
        Dim Incremento1996, Incremento1997, AumentiMaturati As Decimal
        Dim IncrementoRipristino096, IncrementoRipristino097 As Decimal
        Dim Incremento96, Incremento97 As Decimal
        Dim MesiComplessivi96, MesiComplessivi97, MesiMaturati96, MesiMaturati97 As Integer

        On Error GoTo errore

        If MansioneStipendio95 >= 10 And MansioneStipendio95 <= 13 Then Exit Sub
        Select Case Mesitotali95

            Case Is < 0
                Dim s As String = "L'immissione in ruolo è successiva al 01.01.1996"
                MsgBar(s, 1)
                Exit Sub
            Case 1 To 12

                Dim s As String = "L'immissione in ruolo è inferiore ad un anno, si è nell'anno di straordinariato"
                MsgBar(s, 1)
                Exit Sub
            Case Else
        End Select

        ' blocco accessorio

        Dim AdPersoniMese96 As Decimal = 0
        Dim Conguaglio96 As Decimal = 0
        Dim RimborsoAnzianita97 As Decimal = 0
        Dim Anno96 As Integer = 0
        Dim Mesi96C As Integer = 0
        Dim MesiPrev96 As Integer = Mesitotali95 - MesiEconomici95
        Dim MesiPerRecupero As Integer = 0

        ' Seniority is stored as years and months: legal-and-economic months are the total minus
        ' the economic-only ones. For example, 100 total months with 20 economic give 6 years 8
        ' months.
        RigaInquadro96("CodiceMansione") = MansioneStipendio95.ToString
        RigaInquadro96("DataCorrente") = #12/31/1995#.AddDays(1)
        RigaInquadro96("AnniGiuridEcon") = MesiPrev96 \ 12
        RigaInquadro96("MesiGiuridEcon") = MesiPrev96 Mod 12
        RigaInquadro96("AnniSoloEcon") = MesiEconomici95 \ 12
        RigaInquadro96("MesiSoloEcon") = MesiEconomici95 Mod 12
        RigaInquadro96("AnniComplessivi") = Mesitotali95 \ 12
        RigaInquadro96("MesiComplessivi") = Mesitotali95 Mod 12

        'trova posizione di stipendio in base al Diploma DSGA
        '*****************************************
        Dim GiorniTot, GiorniEco, gt, ge As Integer
        GiorniTot = Mesitotali95 * 30
        GiorniEco = MesiEconomici95 * 30
        gt = Mesitotali95 * 30
        ge = MesiEconomici95 * 30
        ' Looks up the 1995 position twice, once for the function mansione and once for the salary
        ' mansione. The second lookup supplies the class and steps stored as Anni95 and Scatti95.
        CalcolaPosizStipGiorni(#12/31/1995#, gt, ge, MansioneFunzione95, ClasseFunz95, ClasseCSE, GiorniFunz, MesiMancTotFunz, MesiMancEconFunz, DataRif96, Festivita, 0)
        CalcolaPosizStipGiorni(#12/31/1995#, GiorniTot, GiorniEco, MansioneStipendio95, AnniEco95, ClasseCSE, Scatto95, MesiMancTot95, MesiMancEcon95, DataRif96, Festivita, 0)

        RigaInquadro96("Anni95") = AnniEco95
        RigaInquadro96("Scatti95") = Scatto95

        Dim CodMans96 As Byte = MansioneStipendio95
        Dim MesiCalc As Integer = Mesitotali95
        Dim MesiTot95 As Integer = 0
        Dim ClasseFunz96 As Integer = 0

        ' Adds one day to both totals to find the class at 1 January 1996. The next class comes
        ' back in ClasseFunz96, which is passed in the slot where CalcolaCarrieraDopo96 passes
        ' ClasseSucc.
        ClasseSucc96 = CalcolaClasseDopo95(#12/31/1995#.AddDays(1), GiorniTot + 1, GiorniEco + 1, CodMans96, MesiTot95, AnniNellaClasse, _DataProssimoCambioClasse, ClasseFunz96, NomeClasseStip96)
        'controllo anni prima della prox classe e parametri
        AnniClasse96 = ClasseFunz96 - ClasseSucc96

        Dim Anni96esatti As Integer = MesiTot95 \ 12

        ' Below class 35 the step rate per year depends on the class span. For mansione below 3 it
        ' is 60 / span (10 in class 0); for others it is 100 / span (about 16.67 in class 0). The
        ' rate is multiplied by whole years and rounded. For example, span 5 gives 20 per year, so
        ' 2 years give 40, which is stored in OreAggiornamento.
        If ClasseSucc96 < 35 Then
            If MansioneStipendio95 < 3 Then
                If ClasseSucc96 = 0 Then
                    TariffScatto96Annuale = 10
                Else
                    TariffScatto96Annuale = 60 / AnniClasse96
                End If
            Else
                If ClasseSucc96 = 0 Then
                    TariffScatto96Annuale = 16.666666!
                Else
                    TariffScatto96Annuale = 100 / AnniClasse96
                End If
            End If

            If Anni96esatti > 0 Then
                ScattoCorr = CInt(TariffScatto96Annuale * Anni96esatti)
            End If

            'prendo la posizione successiva se esiste prendo la data della possibile classe successiva perchè se il docente è già lì al 1 gennaio 1996 significa che ha diritto al cambio
            DataProssimo96 = DateSerial(1996 + Anni96esatti, 1, 1)
        Else

            ' Class 35 or above has no next change, so a far-future date and a zero step are
            ' stored.
            DataProssimo96 = DateSerial(2100, 1, 1)
            ScattoCorr = 0


        End If
        RigaInquadro96("Classe96") = ClasseSucc96.ToString

        RigaInquadro96("AnniNellaClasse") = AnniNellaClasse
        RigaInquadro96("AnniMancanti") = Anni96esatti
        RigaInquadro96("OreAggiornamento") = ScattoCorr
        RigaInquadro96("DataProssimoCambio") = DataProssimo96
        RigaInquadro96("ClasseSuccessiva") = ClasseFunz96

        'controllo anni prima della prox classe e parametri
        RigaInquadro96("AnnoClasse96Assegnata") = ClasseSucc96
        RigaInquadro96("NomeClasse96Assegnata") = NomeClasseStip96
        RigaInquadro96("AnnoClasseSuccessivaAssegnata") = ClasseFunz96
        ' cerca nomemominale classe 

        RigaInquadro96("NomeClasseSuccessivaAssegnata") = Nomeclasse95(DataProssimo96, ClasseFunz96)

        Dim nomeclasse1StipendioTabellare As String = ""
        Dim AdPersonam95 As Decimal = ImpAdPersona(#12/31/1995#, PosizioneCSE)

        Dim Stipendio950 As Decimal = ImpStipendi(AnniEco95, MansioneStipendio95, #12/31/1995#) + ImpAumentiStip(#12/31/1995#, MansioneStipendio95, Scatto95, 1)
        Dim Funzione950 As Decimal = ImpFunzione(ClasseFunz95, MansioneFunzione95, #12/31/1995#) + ImpAumentiFunz(#12/31/1995#, MansioneFunzione95, GiorniFunz)
        Dim Aumenti950 As Decimal = VacanzAumento(#12/31/1995#, AnniEco95, MansioneStipendio95, nomeclasse1StipendioTabellare)
        ' The 1995 total adds salary, function allowance, a fixed 240000, increases and the ad
        ' personam amount. Stip95 stores the salary with the same fixed amount included.
        Dim TotStip950 As Decimal = Funzione950 + Stipendio950 + 240000 + Aumenti950 + AdPersonam95
        RigaInquadro96("Stip95") = Stipendio950 + 240000
        RigaInquadro96("Funz95") = Funzione950
        RigaInquadro96("Aumenti95") = Aumenti950
        RigaInquadro96("StipTot95") = TotStip950

        Dim Stipendio960 As Decimal = ImpStipendi(ClasseSucc96, CodMans96, #12/31/1995#.AddDays(1))

        RigaInquadro96("Stip96") = Stipendio960
        RigaInquadro96("StipTot96") = Stipendio960
        ' The 1996 ad personam amount is the 1995 total minus the 1996 table salary, and
        ' differences under 1000 are dropped. For example, 30,500,000 minus 30,000,000 keeps
        ' 500,000, while a difference of 800 becomes 0.
        Dim AdPersonam960 As Decimal = TotStip950 - Stipendio960
        If AdPersonam960 < 1000 Then AdPersonam960 = 0
        RigaInquadro96("AdPersonaAnnuale") = AdPersonam960

        ' With two years or fewer to the next change, no rateo is computed and AcceptChanges is
        ' not called.
        If Anni96esatti <= 2 Then Exit Sub

        'calcola rateo di anzianità nel 1996. il rateo di decembre 1995 è stato calcolato al momento della
        'ricostruzione della carriera nel 1995
        ' 1 gennaio del 1997 le classi del 1996 non cambiano più nella diversa classe.

        Dim MesiPerRatei As Integer = (ClasseFunz96 * 12) - MesiCalc

        ' With six months or fewer between the 1995 seniority and the next class, the row is
        ' accepted without ratei. For example, class 14 gives 168 months, and 165 months held
        ' leaves 3.
        If MesiPerRatei <= 6 Then
            RigaInquadro96.AcceptChanges()
            Exit Sub
        End If

        ' inserisco rateo maturato nel 1996
        '---------------------------------------------------------
        'questo codice resisce per la ricostruzione della carriera al 1 gennaio 1997
        ' garantisce la corrispondenza dell'assegno complessivo al 1 gennaio 97 con quello calcolato
        'al 1 gennaio 96.

        Dim MesiEcoN96 As Integer = AnniRecuperoAnzianitaGiuridica(MansioneStipendio95) * 12

        'tutte le riduzioni al 1995 dovute sono state calcolate considerando le retribuzioni fisse
        Select Case MansioneStipendio95
            ' A fixed step value per mansione is deducted below for every step lost between
            ' positions. Unlisted codes show a message and leave the value at 0.
            Case 1, 23
                StipDoppia96 = 190000 + 38000
            Case 2
                StipDoppia96 = 240000 + 48000
            Case 3
                StipDoppia96 = 300000 + 60000
            Case 4, 5, 25
                StipDoppia96 = 300000 + 60000
            Case 6
                StipDoppia96 = 300000 + 60000
            Case 7
                StipDoppia96 = 360000 + 72000
            Case 8, 26, 27
                StipDoppia96 = 360000 + 72000
            Case 9
                StipDoppia96 = 440000 + 88000
            Case 10, 11
                StipDoppia96 = 500000 + 100000
            Case Else
                Dim s As String = "Codice Mansione Errato " & MansioneStipendio95.ToString
                MsgBox(s, MsgBoxStyle.Critical, "Attenzione - Inquadramento 96")
        End Select

        ' tenendo conto del fatto che nel 1996 non ci sono revisioni contrattuali allora l'incremento
        'del 1996 e del 1997 è uguale:si può dire che è uguale alla differenza tra il totale delle retribuzioni lorde del 96 
        'e l'importo tabellare del 96 in base alla nuova classe raggiunta.

        'STIPENDIO NEL 1995

        Dim StipEco95 As Decimal = ImpStipendi(AnniEco95, CodMans96, #12/31/1995#)

        Dim NumeroScatti1193 As Integer
        Dim ClasseStip96 As Integer
        Dim MesiMancTot96, MesiMancEcon96 As Integer

        Dim MesiEco96 As Integer = MesiEconomici95
        Dim GiorniEco96 As Integer = MesiEconomici95 * 30

        Dim MesiMaturi96 As Integer = Mesitotali95 + MesiMancEcon95
        Dim GiorniMaturi96 As Integer = (Mesitotali95 + MesiMancEcon95) * 30

        ' The first rateo looks at the position reached after the economic months still missing.
        ' Its increase is the difference in table salary minus the lost steps times the fixed step
        ' value, plus the difference in function allowance.
        CalcolaPosizStipGiorni(#12/31/1995#, GiorniMaturi96, GiorniEco96, MansioneStipendio95, ClasseStip96, ClasseCSE, NumeroScatti1193, MesiMancTot96, MesiMancEcon96, DataRif96, Festivita, 0)
        Incremento1996 = ImpStipendi(ClasseStip96, CodMans96, #12/31/1995#) -
                         StipEco95 -
                         ((Scatto95 - NumeroScatti1193) * StipDoppia96)
        Incremento1997 = ImpFunzione(ClasseStip96, MansioneFunzione95, #12/31/1995#) - ImpFunzione(AnniEco95, MansioneFunzione95, #12/31/1995#)
        AumentiMaturati = Incremento1996 + Incremento1997

        ' The class is reassigned to the matured months divided by 12 and rounded by CInt, which
        ' rounds halves to even. That class, less the 1995 class, gives the months over which the
        ' increase is spread.
        ClasseStip96 = CInt(MesiMaturi96 / 12)
        Dim MesiCSE As Decimal = MesiPrev96 - (AnniEco95 * 12)
        Dim MesiMaturati As Decimal = (ClasseStip96 - AnniEco95) * 12

        If MesiCSE > MesiMaturati Then
            MesiCSE = MesiCSE - MesiMaturati
        End If
        ' primo rateo
        ' With no months to spread it over (the matured class rounds to the 1995 one) there is none.
        Dim GiorniMaturati As Decimal = 0
        If MesiMaturati > 0 Then
            ' The 18s cancel, so this is the increase times MesiCSE divided by MesiMaturati. For
            ' example, 1,200,000 × 6 / 24 = 300,000.
            GiorniMaturati = 18.0 * AumentiMaturati * MesiCSE / (MesiMaturati * 18)
        End If

        ' Counts months from 31 December 1995 with DateAdd, which moves to the last valid day of
        ' the target month. For example, 3 missing months give 29 February 1996.
        Dim DataInizio96 As Date = DateAdd("m", MesiMancEcon95 - 1, #12/31/1995#)
        'SECONDO RATEO ANNO 1997

        Dim MesiEco97 As Integer = MesiEconomici95
        Dim GiorniEco97 As Integer = MesiEco97 * 30

        ' The second rateo is the same calculation, but it uses the total months still missing to
        ' the next change.
        Dim MesiMaturi97 As Integer = Mesitotali95 + MesiMancTot95
        Dim GiorniMaturi97 As Integer = MesiMaturi97 * 30

        Dim ClasseStip97, NumeroScatti97, MesiMancTot97, MesiMancEcon97 As Integer
        CalcolaPosizStipGiorni(#12/31/1995#, GiorniMaturi97, GiorniEco97, MansioneStipendio95, ClasseStip97, ClasseCSE, NumeroScatti97, MesiMancTot97, MesiMancEcon97, DataRif96, Festivita, 0)

        Dim MesiCSE97 As Integer = Mesitotali95 - (AnniEco95 * 12)
        Incremento1996 = ImpStipendi(ClasseStip97, CodMans96, #12/31/1995#) -
                         ImpStipendi(AnniEco95, CodMans96, #12/31/1995#) -
                         ((Scatto95 - NumeroScatti97) * StipDoppia96)
        Incremento1997 = ImpFunzione(ClasseStip97, MansioneFunzione95, #12/31/1995#) - ImpFunzione(AnniEco95, MansioneFunzione95, #12/31/1995#)
        Dim AumentiMaturati97 As Decimal = Incremento1996 + Incremento1997

        Dim MesiAumenti97 As Integer = (ClasseStip97 - AnniEco95) * 12
        Dim StipDoppia As Decimal = 0
        If MesiAumenti97 > 0 Then
            ' This is 1.5 × increase × months / span. For example, 1,200,000 × 6 / 24 = 450,000.
            StipDoppia = 18.0 * AumentiMaturati97 * MesiCSE97 / (MesiAumenti97 * 12)
        End If

        Dim DataFine97 As Date = DateAdd("m", MesiMancTot95 - 1, #12/31/1995#)
        'TROVO LE MATURAZIONI DI ANZIANITA' SECONDO IL DIPENDENTE ANZIANITA' AL 96 E
        'CHI E' NATO PRIMA DEL 1 MAGGIO 1958 ANZIANITA' AL 97
        ' e verifico in che rateo immetterle

        If DataInizio96 = DataFine97 Then
            ' Both maturity dates fall on the same day, so the first rateo goes to 1996 or to 1997
            ' depending on the year of that date.
            If DataInizio96 <= DateSerial(1996, 12, 31) Then
                ' come rimborso di anzianità
                IncrementoRipristino096 = GiorniMaturati
                Incremento96 = AumentiMaturati
                MesiComplessivi96 = CInt(MesiMaturati)
                MesiMaturati96 = CInt(MesiCSE)

            ElseIf DataInizio96 > DateSerial(1996, 12, 31) And DataFine97 <= DateSerial(1997, 12, 31) Then
                IncrementoRipristino097 = GiorniMaturati
                Incremento97 = AumentiMaturati
                MesiComplessivi97 = CInt(MesiMaturati)
                MesiMaturati97 = CInt(MesiCSE)
            End If

            ' nuovo codice 25 ottobre 2000
        ElseIf DataInizio96 > DataFine97 Then
            ' The total-months maturity comes first: the second rateo fills 1996 if it falls in
            ' 1996, and the first rateo adds a 1997 share for the remaining increase if its date
            ' falls up to the end of 1997. A later total maturity within 1997 fills only 1997.
            If DataFine97 <= DateSerial(1996, 12, 31) Then
                IncrementoRipristino096 = StipDoppia
                Incremento96 = AumentiMaturati97
                MesiComplessivi96 = MesiAumenti97
                MesiMaturati96 = MesiCSE97
                If DataInizio96 >= DateSerial(1996, 12, 31) And DataInizio96 <= DateSerial(1997, 12, 31) Then
                    Incremento97 = AumentiMaturati - AumentiMaturati97
                    MesiComplessivi97 = MesiAumenti97
                    MesiMaturati97 = CInt(MesiCSE)
                    If MesiComplessivi97 > 0 Then
                        IncrementoRipristino097 = 18.0 * Incremento97 * MesiMaturati97 / (MesiComplessivi97 * 12)
                    End If
                End If
            Else
                If DataFine97 > DateSerial(1996, 12, 31) And DataFine97 <= DateSerial(1997, 12, 31) Then
                    IncrementoRipristino097 = StipDoppia
                    Incremento97 = AumentiMaturati97
                    MesiComplessivi97 = MesiAumenti97
                    MesiMaturati97 = MesiCSE97
                End If
            End If

        ElseIf DataInizio96 < DataFine97 Then
            ' The economic maturity comes first: the first rateo fills 1996. A total maturity by
            ' the end of 1997 then adds a 1997 share for the extra increase, spread over the first
            ' rateo's months.
            If DataInizio96 <= DateSerial(1996, 12, 31) Then
                IncrementoRipristino096 = GiorniMaturati
                Incremento96 = AumentiMaturati
                MesiComplessivi96 = CInt(MesiMaturati)
                MesiMaturati96 = CInt(MesiCSE)
                If DataFine97 >= DateSerial(1996, 12, 31) And DataFine97 <= DateSerial(1997, 12, 31) Then
                    Incremento97 = AumentiMaturati97 - AumentiMaturati
                    MesiComplessivi97 = CInt(MesiMaturati)
                    MesiMaturati97 = MesiCSE97
                    IncrementoRipristino097 = 18.0 * Incremento97 * MesiMaturati97 / (MesiComplessivi97 * 12)
                End If
            Else
                If DataInizio96 > DateSerial(1996, 12, 31) And DataInizio96 <= DateSerial(1997, 12, 31) Then
                    IncrementoRipristino097 = GiorniMaturati
                    Incremento97 = AumentiMaturati
                    MesiComplessivi97 = CInt(MesiMaturati)
                    MesiMaturati97 = CInt(MesiCSE)
                End If
            End If
            ' conclusione modifica 25 ottobre 2000

        End If

        'INCREMENTO ANNIVERSARIO 1 GENNAIO 1996 DEI PERSONALI NATI PRIMA DEL 1 MAGGIO 1958

        'INCREMENTO ANNIVERSARIO 1 GENNAIO 1997 DEI PERSONALI NON RIENTRANTI NELLA 599/94

        If IncrementoRipristino096 > 0 And MesiComplessivi96 > 0 Then
            ' The 1996 rateo is recomputed as increase × matured months / total months and written
            ' only when both are positive. For example, 1,200,000 × 6 / 24 = 300,000.
            IncrementoRipristino096 = 18.0 * Incremento96 * MesiMaturati96 / (MesiComplessivi96 * 18)
            RigaInquadro96("Incremento96") = Incremento96
            RigaInquadro96("MesiMaturati96") = MesiMaturati96
            RigaInquadro96("MesiComplessivi96") = MesiComplessivi96
            RigaInquadro96("Rateo96Annuale") = IncrementoRipristino096
        End If
        If IncrementoRipristino097 > 0 And MesiComplessivi97 > 0 Then
            ' The 1997 rateo uses 18/12, so it is 1.5 times the same ratio. For example, 1,200,000
            ' × 6 / 24 × 1.5 = 450,000.
            IncrementoRipristino097 = 18.0 * Incremento97 * MesiMaturati97 / (MesiComplessivi97 * 12)
            RigaInquadro96("Incremento97") = Incremento97
            RigaInquadro96("MesiMaturati97") = MesiMaturati97
            RigaInquadro96("MesiComplessivi97") = MesiComplessivi97
            RigaInquadro96("Rateo97Annuale") = IncrementoRipristino097
        End If
        Conguaglio96 = IncrementoRipristino096
        RimborsoAnzianita97 = IncrementoRipristino097
        Dim AdpersoniMese96Tot As Decimal = AdPersoniMese96 + IncrementoRipristino096
        Dim AdpersoniMese97Tot As Decimal = AdPersoniMese96 + IncrementoRipristino096 + IncrementoRipristino097
        ' calcola adpersonam 1996
        ' conclusione dicembre 2014
        FlagInquadramenti = 1
        ' Accepting the row marks the completed placement, including any rateo columns written
        ' above.
        RigaInquadro96.AcceptChanges()

Uscita:

        Exit Sub
' Error 5 is shown and Resume leaves through Uscita. 3021 ends silently, and every other
' error is shown before leaving.
errore:
        Select Case Err.Number
            Case 5
                ShowError()
                Resume Uscita
            Case 91, 430
                ShowError()

            Case 3021

            Case Else
                ShowError()

        End Select
    End Sub

    ''' <summary>
    ''' Returns, boxed as Object, the default confirmation date: the legal entry date plus a fixed
    ''' number of months chosen by mansione code (12, 2 or 8). An unlisted code shows a message and
    ''' adds 0 months, so the entry date itself comes back. For example, code 1 with entry on 1
    ''' September 2010 gives 1 November 2010.
    ''' </summary>
    Friend Function TrovaDataConfermaInRuoloPredefinita(ByVal Codice As Object) As Object
        Dim GiorniPrInMesi As Integer = 0
        Select Case Codice
            Case 5, 8, 6, 4, 26, 25, 27
                GiorniPrInMesi = 12
            Case 1, 23
                GiorniPrInMesi = 2
            Case 2, 17, 20, 21, 19, 18
                GiorniPrInMesi = 8
            Case Else
                MsgBox("Trova Data Conferma In Ruolo Predefinita" & vbCrLf & _
                       "Codice Mansione Errato " & Codice.ToString, _
                       MsgBoxStyle.Critical, _
                       "Attenzione")

        End Select

        Return D_DataImmissioneGiuridica.AddMonths(GiorniPrInMesi)
    End Function
End Class
