' Builds one employee's salary history and the amounts derived from it.
' CalcolaRiepilogoStipendiDa96 clears and refills RiepilogoImportiStipendi with one row for each
' date on which pay data changes, taking career rows, salary-table change dates and monthly
' emolument records, and gives each row annual amounts. CalcolaStipendiMensili or
' CalcolaStipendiMensiliDaEmolumenti then append monthly rows to ImportiStipendiMensili, with a
' month counter that runs to 13 each year. CalcolaIlTfr turns those monthly rows into
' StipendiMensiliTFR accruals and a compounded year-by-year TFR in DsResoconti, and sets the
' module-level rates that CalcolaStipendiMensiliperTFR also reads. All methods share the datasets
' held by VbAvvioPensione and the values in DatiAnagrafe, so the summary must exist before the
' monthly routines run, and those before the TFR, which is the order CalcolaPrevisione_Riepilogo
' follows.
Option Strict Off
Option Explicit On
Module VBCalcoli
    ''' <summary>
    ''' Calcola tutti gli stipendi della carriera lavorativa, da inizio al lavoro alla data pensione
    ''' Se l'amministrazione usa emolumenti gli importi vengono inseriti da lì, i dati dei conguagli
    ''' gestione inquadramento, data emissione, tfr tfs non sono utilizzati. Diversamente di quanto avviene
    ''' se non si usano emolumenti
    ''' </summary>
    ''' <returns>True/False</returns>
    Friend Function CalcolaRiepilogoStipendi() As Boolean
        ' Delegates all the work and ignores the result, so callers get True even when the summary
        ' was left empty or partial: a missing career, missing emolument records, or an error
        ' already shown by the inner handler.
        Call CalcolaRiepilogoStipendiDa96()
        Return True
    End Function
    ''' <summary>
    ''' Rebuilds RiepilogoImportiStipendi in two stages. For ordinary employee types it copies
    ''' career rows from 1991 up to the month before emolument use, adds rows at fixed dates and at
    ''' every salary-table change date, carries career data forward onto those rows and prices each
    ''' row. If emoluments start before the pension date, career rows and monthly emolument rows
    ''' take their amounts from CompensiMensiliTotali. It returns False on a missing career, missing
    ''' emoluments or any run-time error, because Exit Function in the handler leaves the default
    ''' value.
    ''' </summary>
    Friend Function CalcolaRiepilogoStipendiDa96() As Boolean
        Dim ImpadPersonam, ImpAggiuntivoPensione As Decimal
        Dim AnnoCS As Integer
        Dim CodiceDipendente As String
        Dim DataPensione As DateTime
        ' These hold the career data of the last row that carries its own data, and the
        ' forward-fill loop copies them onto every later row that has none.
        Dim AnzianitàCorrenteInMesi, PosizioneStipendioRiga, ClasseFunzioneRiga, MansioneStipendioRiga, OreFatteRiga, OreContrattoRiga, ClasseFunzioneCalcolo As Integer
        Dim StPension As Boolean = False
        Dim DataInizioCalcolo, DataInizioUso As DateTime
        Dim TipoDip As Integer
        Dim DataCorrenteCalcolo, DataFinale As DateTime
        Dim MotivazioneRiga As Integer
        Dim DataCorrenteRiga As DateTime
        Dim DataCorrenteBig As DateTime
        Dim DataPrimaRiga As Object
        Dim DiffMese As Integer
        Dim Filtro, Ordinamento As String
        Dim OreAggiuntiveRiga As Integer
        Dim ImpVB As Integer
        Dim RapportoOreRiga As Single
        Dim DescrMotivRiga As String
        Dim ImpStipendioMensile, ImpContingenzaRiga, ImpOrario, ImportoVacanza As Decimal
        Dim AnnoClasseStipendioRiga, PosizioneRiga As Byte
        Dim MansioneRiga, ClasseFunzioneCorr As Integer
        Dim TipoVacanza As String
        '*****************
        'inizializzazione delle variabili
        '*****************
        On Error GoTo GestisciErrore
        ' Every later step only appends, so without this reset a second run would add every date
        ' twice.
        VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.Clear() 'Reset dei dati
        ' Later steps look up the motivation-101 row and the first career row by index, and both
        ' would fail on an empty career.
        If VbAvvioPensione.DsCarriera.DatiCarriera.Rows.Count = 0 Then
            MsgBar("Errore: Manca carriera, stipendi non calcolati", 0)
            Return False
        End If
        '***************
        'controllo sulla data di partenza per il calcolo
        'Se uso emolumenti usa la data inizio emolumenti
        'altrimenti dal 1991
        '*********
        DataInizioCalcolo = DateSerial(1991, 1, 1)
        ' This date splits the history: the career-based computation stops one month before it,
        ' and emolument records supply the amounts from it onward.
        DataInizioUso = DatiAnagrafe.DataInizioUsoEmolumenti
        TipoDip = DatiAnagrafe.CodiceMansione(True)
        ' For TipoDip 13, 14 and 30 to 32 the whole career-based block is skipped, and the start
        ' of use becomes 1 Jan 1991: VbCarriera builds their career with only the fixed dates and
        ' no hours (AggiornaCarriera_Dirigenti_AltraAmm).
        If TipoDip = 13 Or TipoDip = 14 Or TipoDip = 30 Or TipoDip = 31 Or TipoDip = 32 Then
            DataInizioUso = DataInizioCalcolo
        Else
            '**************
            'ciclo e calcolo fino al mese ed anno di data calcolo
            '**************
            CodiceDipendente = DatiAnagrafe.CodiceDipende
            DataPensione = DatiAnagrafe.DataPensione
            ' May be replaced in the loop below by the date of a motivation-102 row. It then
            ' decides, at the extra-hours step, whether the hourly rate includes contingenza.
            DataCorrenteCalcolo = DatiAnagrafe.DataCalcolo
            ' Starts as the pension date and is narrowed to the month before emolument use when
            ' emoluments start earlier.
            DataFinale = DataPensione

            '***********
            'modifica del 26.04.2018 per calcolare anche le successioni iniziali
            '***********
            Dim cond As String = "DataCorrente = #" & #1/1/1992#.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
            Dim RigheCar92 As DataRow()
            ' Finds whether the career already has a row exactly on 1 Jan 1992. The literal is
            ' formatted with InvariantCulture so the #...# date in the DataTable expression reads
            ' the same on any machine locale.
            RigheCar92 = VbAvvioPensione.DsCarriera.DatiCarriera.Select(cond)

            cond = "DataCorrente = #" & #1/1/1996#.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
            Dim RigheCar96 As DataRow()
            ' Same test for a career row exactly on 1 Jan 1996.
            RigheCar96 = VbAvvioPensione.DsCarriera.DatiCarriera.Select(cond)

            If RigheCar92.Length = 0 Or RigheCar96.Length = 0 Then
                VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Sort = "CodiceMotivazione"
                ' Find needs the view sorted on the searched column, hence the sort just above. If
                ' no row has motivation 101, Find returns -1 and the Item(-1) call below raises,
                ' which sends control to GestisciErrore.
                Dim Ire As Integer = VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Find("101")
                ' The forced rows take mansione and contract hours from the motivation-101 career
                ' row, with class, position and function at zero and an hours ratio of 1.
                Dim MansioneIniziale As Integer = VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Item(Ire).Item("MansioneStipendio")
                Dim OreIniziali As Integer = VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Item(Ire).Item("oremansione")

                If RigheCar92.Length = 0 Then
                    '***********************
                    'creo la riga 152 forzata se non esiste
                    '**********************
                    Dim RigoNuovo152 As DataRow
                    RigoNuovo152 = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.NewRow
                    Dim DescrMotiv152 As String = ""
                    Call DatiMotivazione(100, DescrMotiv152) 'lei l'inquadramento iniziale
                    RigoNuovo152("CodiceDipende") = CodiceDipendente
                    RigoNuovo152("CodiceMotivazione") = 152
                    ' The description written here is replaced in the forward-fill loop, which
                    ' recomputes every row's TipoMotivazione from its own code.
                    RigoNuovo152("TipoMotivazione") = DescrMotiv152
                    RigoNuovo152("DataCorrente") = #1/1/1992#
                    RigoNuovo152("annoclassestipendio") = 0
                    RigoNuovo152("posizionestipendio") = 0
                    RigoNuovo152("classefunzione") = 0
                    RigoNuovo152("mansione") = MansioneIniziale
                    RigoNuovo152("orefatte") = OreIniziali
                    RigoNuovo152("orecontratto") = OreIniziali
                    RigoNuovo152("rapportoore") = 1
                    RigoNuovo152("oreaggiuntive") = 0
                    RigoNuovo152("adpersonam") = 0 'adpersonam
                    RigoNuovo152("ImportoAggiuntivoPensione") = 0
                    RigoNuovo152("ImportoAggiuntivoBuonuscita") = 0
                    VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.Rows.Add(RigoNuovo152)
                End If
                If RigheCar96.Length = 0 Then
                    '***********************
                    'creo la riga 150 forzata se non esiste
                    '**********************
                    Dim RigoNuovo150 As DataRow
                    RigoNuovo150 = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.NewRow
                    Dim DescrMotiv150 As String = ""
                    Call DatiMotivazione(150, DescrMotiv150)
                    RigoNuovo150("CodiceDipende") = CodiceDipendente
                    RigoNuovo150("CodiceMotivazione") = 150
                    RigoNuovo150("TipoMotivazione") = DescrMotiv150
                    RigoNuovo150("DataCorrente") = #1/1/1996#
                    RigoNuovo150("annoclassestipendio") = 0
                    RigoNuovo150("posizionestipendio") = 0
                    RigoNuovo150("classefunzione") = 0
                    RigoNuovo150("mansione") = MansioneIniziale
                    RigoNuovo150("orefatte") = OreIniziali
                    RigoNuovo150("orecontratto") = OreIniziali
                    RigoNuovo150("rapportoore") = 1
                    RigoNuovo150("oreaggiuntive") = 0
                    RigoNuovo150("adpersonam") = 0 'adpersonam
                    RigoNuovo150("ImportoAggiuntivoPensione") = 0
                    RigoNuovo150("ImportoAggiuntivoBuonuscita") = 0
                    VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.Rows.Add(RigoNuovo150)
                    StPension = True
                End If

            End If

            Dim DiffAnniPreRuolo As Integer
            Dim DiffMesiPreRuolo As Integer
            Dim DataIngRuolo As Date
            ' Needs a DatiCalcolati row filled before this call. With no row, Rows(0) raises and
            ' the method ends through GestisciErrore.
            DiffAnniPreRuolo = VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati").Rows(0).Item("AnniPensione95")
            DiffMesiPreRuolo = VbAvvioPensione.DsCalcoli.Tables("DatiCalcolati").Rows(0).Item("MesiPensione95")

            Dim DiffAnniInizioRuolo As Integer
            Dim DiffMesiInizioRuolo As Integer
            DiffAnniInizioRuolo = VbAvvioPensione.DsCalcoli.DatiCalcolati.Rows(0)("AnniPensioneInizioRuolo")
            DiffMesiInizioRuolo = VbAvvioPensione.DsCalcoli.DatiCalcolati.Rows(0)("MesiPensioneInizioRuolo")

            ' The career view was sorted by CodiceMotivazione just above. It must be sorted by
            ' date again so that Item(0) is the earliest career row.
            VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Sort = "DataCorrente"
            Dim DataInizioRuolo As DateTime = VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Item(0).Item("DataCorrente")
            Dim DataInizioPreRuolo As DateTime
            DataInizioPreRuolo = VbAvvioPensione.DsCalcoli.DatiCalcolati.Rows(0)("DataFigurativaInizioPreruolo")
            DataIngRuolo = VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Item(0).Item("DataCorrente")

            If DiffAnniInizioRuolo * 12 + DiffMesiInizioRuolo > 0 And
                DataInizioRuolo > #1/1/1996# And
                RigheCar96.Length > 0 Then

                VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Sort = "CodiceMotivazione"
                Dim Ire As Integer = VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Find("101")
                Dim MansioneRuolo As Integer = VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Item(Ire).Item("MansioneStipendio")
                Dim OreRuolo As Integer = VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Item(Ire).Item("oremansione")
                Dim RigoNuovo150 As DataRow
                RigoNuovo150 = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.NewRow
                Dim DescrMotiv150 As String = ""
                Call DatiMotivazione(150, DescrMotiv150)
                RigoNuovo150("CodiceDipende") = CodiceDipendente
                RigoNuovo150("CodiceMotivazione") = 150
                RigoNuovo150("TipoMotivazione") = DescrMotiv150
                RigoNuovo150("DataCorrente") = #1/1/1996#
                RigoNuovo150("annoclassestipendio") = 0
                RigoNuovo150("posizionestipendio") = 0
                RigoNuovo150("classefunzione") = 0
                RigoNuovo150("mansione") = MansioneRuolo
                RigoNuovo150("orefatte") = OreRuolo
                RigoNuovo150("orecontratto") = OreRuolo
                RigoNuovo150("rapportoore") = 1
                RigoNuovo150("oreaggiuntive") = 0
                RigoNuovo150("adpersonam") = 0 'adpersonam
                RigoNuovo150("ImportoAggiuntivoPensione") = 0
                RigoNuovo150("ImportoAggiuntivoBuonuscita") = 0
                VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.Rows.Add(RigoNuovo150)
            End If

            If DataInizioUso < DataPensione Then
                ' Example: emolument use from 1 Mar 2015 gives DataFinale 1 Feb 2015, so the
                ' career filter and the salary-table filters below stop there.
                DataFinale = DataInizioUso.AddMonths(-1)
            End If

            ' Both bounds are inclusive for career rows, while the salary-table filters below
            ' exclude DataFinale itself.
            Filtro = "DataCorrente >= #" & DataInizioCalcolo.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) &
                "# AND DataCorrente <= #" & DataFinale.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
            MotivazioneRiga = 0
            '*********************
            'effettua il ciclo sulla tabella della carriera
            '**********************

            '**************************
            'creo i dati stipendiali dal 1991 ad oggi
            '*****************************
            For Each mioRigo As DataRow In VbAvvioPensione.DsCarriera.DatiCarriera.Select(Filtro)
                MotivazioneRiga = mioRigo("CodiceMotivazione")
                DataCorrenteRiga = mioRigo("DataCorrente")
                If MotivazioneRiga = 103 Then
                    ' A motivation-103 row in range moves the local pension date. That local date
                    ' then bounds the motivation-65 test and the emolument period later on,
                    ' instead of DatiAnagrafe.DataPensione.
                    DataPensione = DataCorrenteRiga
                Else
                    If MotivazioneRiga = 102 Then DataCorrenteCalcolo = DataCorrenteRiga
                End If
                Select Case MotivazioneRiga
                    ' Rows with these codes are not copied into the summary.
                    Case 5, 9, 49, 50
                    Case Else
                        Dim RigoNewTabella As DataRow
                        RigoNewTabella = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.NewRow
                        RigoNewTabella("CodiceDipende") = CodiceDipendente
                        RigoNewTabella("CodiceMotivazione") = mioRigo("CodiceMotivazione")
                        RigoNewTabella("DataCorrente") = mioRigo("DataCorrente")
                        RigoNewTabella("annoclassestipendio") = mioRigo("annoclassestip")
                        RigoNewTabella("posizionestipendio") = mioRigo("scattostip")
                        RigoNewTabella("classefunzione") = mioRigo("annoclassestip")
                        RigoNewTabella("mansione") = mioRigo("mansionestipendio")
                        RigoNewTabella("orefatte") = mioRigo("orefatte")
                        RigoNewTabella("orecontratto") = mioRigo("oremansione")
                        ' Part-time ratio. Example: 18 hours done against a 36-hour post gives
                        ' 0.5.
                        RigoNewTabella("rapportoore") = mioRigo("orefatte") / mioRigo("oremansione")
                        RigoNewTabella("oreaggiuntive") = mioRigo("oreaggiuntive")
                        If Not IsDBNull(mioRigo("importoadpersonam")) Then
                            ' Career amounts are monthly while summary rows hold yearly amounts,
                            ' which the monthly routines divide by 12. Example: 50 becomes 600.
                            RigoNewTabella("adpersonam") = mioRigo("importoadpersonam") * 12
                        Else
                            RigoNewTabella("adpersonam") = 0 'adpersonam
                        End If
                        If Not IsDBNull(mioRigo("ImportoAggiuntivoPensione")) Then
                            RigoNewTabella("ImportoAggiuntivoPensione") = mioRigo("ImportoAggiuntivoPensione")
                        Else
                            RigoNewTabella("ImportoAggiuntivoPensione") = 0
                        End If
                        If Not IsDBNull(mioRigo("ImportoAggiuntivoTFS_TFR")) Then
                            RigoNewTabella("ImportoAggiuntivoBuonuscita") = mioRigo("ImportoAggiuntivoTFS_TFR")
                        Else
                            RigoNewTabella("ImportoAggiuntivoBuonuscita") = 0
                        End If
                        VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.Rows.Add(RigoNewTabella)
                End Select
            Next

            ' Sorting by date makes DefaultView(0) the earliest row and lets DefaultView.Find
            ' search by date. The view is live, so rows added afterwards appear in date order. An
            ' empty summary at this point makes the next line raise.
            VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.DefaultView.Sort = "DataCorrente"
            'Va beh la data iniziale
            DataCorrenteBig = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.DefaultView(0).Item("Datacorrente")

            ' Sentinel value: the two following blocks test whether the motivation-46 row was
            ' added, and 100 is never 46.
            MotivazioneRiga = 100 '
            If DatiAnagrafe.OpzioneTuttoContributivo = True And DatiAnagrafe.TipoCalcoloTFS_TFR = 2 Then
                'Uso lo stesso parametro per indicare il tutto contributivo
                If DatiAnagrafe.DataInizioContributivo = DatiAnagrafe.DataInizioTFR Then
                    Dim DataLiqM As DateTime
                    DataLiqM = DatiAnagrafe.DataInizioContributivo
                    ' Find returns -1 when no summary row falls exactly on the date, so the marker
                    ' row is added only on a date that already has a row.
                    DiffMese = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.DefaultView.Find(DataLiqM)
                    If Not DiffMese < 0 Then
                        ' Example: contributive start and TFR start both on 1 Jan 2001 with a
                        ' career row on that date add one motivation-46 row, and the 41 and 45
                        ' blocks below are then skipped.
                        MotivazioneRiga = 46
                        Dim DataLiq As DateTime
                        DataLiq = DatiAnagrafe.DataInizioContributivo
                        Dim RigoNewTabella As DataRow
                        RigoNewTabella = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.NewRow
                        RigoNewTabella("CodiceDipende") = CodiceDipendente
                        RigoNewTabella("CodiceMotivazione") = MotivazioneRiga
                        RigoNewTabella("DataCorrente") = DataLiq
                        VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.Rows.Add(RigoNewTabella)
                    End If
                End If
            End If
            ' When the 46 row was not added, the full-contribution option marks its start date
            ' with a motivation-41 row, again only if that date already has a row.
            If DatiAnagrafe.OpzioneTuttoContributivo = True And Not MotivazioneRiga = 46 Then
                'Uso lo stesso parametro per indicare il tutto contributivo
                Dim DataLiqM As DateTime
                DataLiqM = DatiAnagrafe.DataInizioContributivo
                DiffMese = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.DefaultView.Find(DataLiqM)
                If Not DiffMese < 0 Then
                    MotivazioneRiga = 41
                    Dim DataLiq As DateTime
                    DataLiq = DatiAnagrafe.DataInizioContributivo
                    Dim RigoNewTabella As DataRow
                    RigoNewTabella = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.NewRow
                    RigoNewTabella("CodiceDipende") = CodiceDipendente
                    RigoNewTabella("CodiceMotivazione") = MotivazioneRiga
                    RigoNewTabella("DataCorrente") = DataLiq
                    VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.Rows.Add(RigoNewTabella)
                End If
            End If

            ' TFR type 2 marks the TFR start date with a motivation-45 row under the same
            ' conditions. CalcolaStipendiMensiliperTFR later needs a summary row exactly on
            ' DataInizioTFR.
            If DatiAnagrafe.TipoCalcoloTFS_TFR = 2 And Not MotivazioneRiga = 46 Then
                Dim DataLiqTFR As DateTime
                DataLiqTFR = DatiAnagrafe.DataInizioTFR
                Filtro = "Datacorrente = #" & DataLiqTFR.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
                DiffMese = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.DefaultView.Find(DataLiqTFR)
                If Not DiffMese < 0 Then
                    MotivazioneRiga = 45
                    Dim DataLiq As DateTime
                    DataLiq = DatiAnagrafe.DataInizioTFR
                    Dim RigoNewTabella As DataRow
                    RigoNewTabella = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.NewRow
                    RigoNewTabella("CodiceDipende") = CodiceDipendente
                    RigoNewTabella("CodiceMotivazione") = MotivazioneRiga
                    RigoNewTabella("DataCorrente") = DataLiq
                    VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.Rows.Add(RigoNewTabella)
                End If
            End If

            ' The motivation-65 row falls on DataFinale, the last month of the career-based part,
            ' so the forward fill carries career data up to the edge of the emolument period.
            If DataInizioUso < DataPensione Then
                MotivazioneRiga = 65 'motivo emolumenti ?
                Dim DataEmol As DateTime
                DataEmol = DatiAnagrafe.DataInizioUsoEmolumenti
                Dim RigoNewTabella As DataRow
                RigoNewTabella = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.NewRow
                RigoNewTabella("CodiceDipende") = CodiceDipendente
                RigoNewTabella("CodiceMotivazione") = MotivazioneRiga
                RigoNewTabella("DataCorrente") = DataEmol.AddMonths(-1)
                VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.Rows.Add(RigoNewTabella)
            End If

            ' Salary-table dates on or before the earliest summary date are ignored below, since
            ' no career data exists before it to carry forward.
            DataPrimaRiga = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.DefaultView(0).Item("Datacorrente")
            '******************************
            'Importi stipendiali- li prende sempre col Mindo che è il dato storico
            '*****************************
            'Cerco tutti gli stipendi inseriti dall'inizio fino alla data stabilita

            Filtro = "DataInizio >= #" &
                    DataInizioCalcolo.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) &
                    "# AND DataInizio < #" &
                    DataFinale.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) &
                    "#"

            ' Each salary-table start date after the first summary date and before DataFinale is
            ' passed with code 31 to AggiornaDateInTabellaStipendiSet.
            For Each Riga As DataRow In VbAvvioPensione.DsStipendi.Tables("QDateStipendi").Select(Filtro)
                If Riga.Item("Datainizio") > DataPrimaRiga Then
                    MotivazioneRiga = 31 'stipendio
                    Dim DataInizio As DateTime = Riga.Item("Datainizio")
                    Call AggiornaDateInTabellaStipendiSet(DataInizio, MotivazioneRiga)
                End If
            Next
            ' Added only when the summary starts before 1 Sep 1992 and emoluments start after it.
            If DateSerial(1992, 9, 1) > DataCorrenteBig And DateSerial(1992, 9, 1) < DataInizioUso Then
                MotivazioneRiga = 32 'agganciato al salario
                Call AggiornaDateInTabellaStipendiSet(DateSerial(1992, 9, 1), MotivazioneRiga)
            End If
            ' Added whenever the summary starts before 2002, whatever the emolument start. The
            ' forward-fill loop divides carried ad personam amounts on a row dated exactly 1 Jan
            ' 2002.
            If DateSerial(2002, 1, 1) > DataCorrenteBig Then
                MotivazioneRiga = 44 'Maggiorazione a lungo termine
                Call AggiornaDateInTabellaStipendiSet(DateSerial(2002, 1, 1), MotivazioneRiga)
            End If

            For Each Riga As DataRow In VbAvvioPensione.DsStipendi.Tables("QDateVacaAumenti").Select(Filtro)
                If Riga.Item("Datainizio") > DataPrimaRiga Then
                    ' "Au" gives 33, "Va" gives 34, and any other TipoAumento gives 35, which is
                    ' then not added.
                    If Riga.Item("TipoAumento") = "Au" Then
                        MotivazioneRiga = 33
                    Else
                        If Riga.Item("TipoAumento") = "Va" Then
                            MotivazioneRiga = 34
                        Else
                            MotivazioneRiga = 35
                        End If
                    End If

                    If Not MotivazioneRiga = 35 Then
                        Dim DataLiqGest As DateTime
                        DataLiqGest = Riga.Item("Datainizio")
                        Call AggiornaDateInTabellaStipendiSet(DataLiqGest, MotivazioneRiga)
                    End If
                End If
            Next

            'effettua il ciclo sulla tabella dei compensi aggiuntivi
            For Each Riga As DataRow In VbAvvioPensione.DsStipendi.Tables("QDateCompensoAggiuntivo").Select(Filtro)
                If Riga.Item("Datainizio") > DataPrimaRiga Then
                    MotivazioneRiga = 40 'Comp.agg.
                    Dim DataLiqGest As DateTime
                    DataLiqGest = Riga.Item("Datainizio")
                    Call AggiornaDateInTabellaStipendiSet(DataLiqGest, MotivazioneRiga)
                End If
            Next

            ' Same rule for contingenza dates, with code 36.
            For Each Riga As DataRow In VbAvvioPensione.DsStipendi.Tables("QDateContingenza").Select(Filtro)
                If Riga.Item("Datainizio") > DataPrimaRiga Then
                    MotivazioneRiga = 36 'contingenza
                    Dim DataLiqGest As DateTime = Riga.Item("Datainizio")
                    Call AggiornaDateInTabellaStipendiSet(DataLiqGest, MotivazioneRiga)
                End If
            Next
            '***************************
            'creo una tabella dati flat aggiornata da data inizio calcolo a data calcolo
            '**************************
            VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.DefaultView.Sort = "Datacorrente ASC"
            OreAggiuntiveRiga = 0 'Inizializzo 
            ImpVB = 0
            RapportoOreRiga = 1
            DescrMotivRiga = ""

            ' Forward fill in date order. Rows with codes 1, 4, 30 or any code of 100 or more
            ' carry their own career data and become the current values. Code-3 rows are left as
            ' they are. Every other row, such as the synthetic 31–46 and 65 rows, gets the last
            ' captured values. Example: a 152 row of Jan 1992 with mansione 5 is followed by a 31
            ' row of Mar 1993, which gets mansione 5. Rows before the first carrier row get zeros.
            For Each RigoCorrente As DataRowView In VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.DefaultView
                MotivazioneRiga = RigoCorrente.Item("CodiceMotivazione")
                Call DatiMotivazione(MotivazioneRiga, DescrMotivRiga)
                RigoCorrente.Item("codiceDipende") = CodiceDipendente
                RigoCorrente.Item("TipoMotivazione") = DescrMotivRiga
                Select Case MotivazioneRiga
                    Case 1, 4, 30, Is >= 100
                        AnzianitàCorrenteInMesi = RigoCorrente.Item("Annoclassestipendio")
                        PosizioneStipendioRiga = RigoCorrente.Item("posizionestipendio")
                        ClasseFunzioneRiga = RigoCorrente.Item("classefunzione")
                        MansioneStipendioRiga = RigoCorrente.Item("mansione")
                        OreFatteRiga = RigoCorrente.Item("orefatte")
                        OreContrattoRiga = RigoCorrente.Item("orecontratto")
                        RapportoOreRiga = RigoCorrente.Item("rapportoore")
                        OreAggiuntiveRiga = RigoCorrente.Item("oreaggiuntive")
                        ImpadPersonam = RigoCorrente.Item("adpersonam")
                        ImpAggiuntivoPensione = RigoCorrente.Item("ImportoAggiuntivoPensione")
                    Case 3

                    Case Else
                        RigoCorrente.Item("annoclassestipendio") = AnzianitàCorrenteInMesi
                        RigoCorrente.Item("posizionestipendio") = PosizioneStipendioRiga
                        RigoCorrente.Item("classefunzione") = ClasseFunzioneRiga
                        RigoCorrente.Item("mansione") = MansioneStipendioRiga
                        RigoCorrente.Item("orefatte") = OreFatteRiga
                        RigoCorrente.Item("orecontratto") = OreContrattoRiga
                        RigoCorrente.Item("rapportoore") = RapportoOreRiga
                        RigoCorrente.Item("OreAggiuntive") = OreAggiuntiveRiga
                        ' On a non-carrier row dated exactly 1 Jan 2002, an ad personam above 1000
                        ' is divided by 1936.27, and the divided value stays in the carried
                        ' variable for every later row. Example: 1,200,000 becomes about 619.75.
                        ' DateValue("01/01/2002") reads the same in any day/month order.
                        If DateValue(RigoCorrente.Item("DataCorrente")) = DateValue("01/01/2002") And ImpadPersonam > 1000 Then ImpadPersonam = ImpadPersonam / 1936.27
                        RigoCorrente.Item("adpersonam") = ImpadPersonam
                        ' Same division for any positive additional pension amount, under the same
                        ' date rule.
                        If DateValue(RigoCorrente.Item("DataCorrente")) = DateValue("01/01/2002") And ImpAggiuntivoPensione > 0 Then ImpAggiuntivoPensione = ImpAggiuntivoPensione / 1936.27
                        RigoCorrente.Item("ImportoAggiuntivoPensione") = ImpAggiuntivoPensione
                End Select
            Next
            '******************************
            'Riga per riga prendo gli importi sia presenti che passati
            '******************************
            For Each RigoCurrente As DataRowView In VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.DefaultView
                MotivazioneRiga = RigoCurrente.Item("codiceMotivazione")
                DataCorrenteRiga = RigoCurrente.Item("DataCorrente")
                MansioneRiga = RigoCurrente.Item("Mansione")
                ' Byte variables: a class or position value above 255 or below zero raises an
                ' overflow, and the method ends through GestisciErrore.
                AnnoClasseStipendioRiga = RigoCurrente.Item("annoClasseStipendio")
                PosizioneRiga = RigoCurrente.Item("PosizioneStipendio")
                ClasseFunzioneCorr = RigoCurrente.Item("ClasseFunzione")

                ' Base salary from the pay tables for class, mansione and date, plus the increases
                ' for the step position.
                ImpStipendioMensile = VBLeggeImporti.ImpStipendi(AnnoClasseStipendioRiga, MansioneRiga, DataCorrenteRiga)

                ImpStipendioMensile = ImpStipendioMensile + VBLeggeImporti.ImpAumentiStip(DataCorrenteRiga, MansioneRiga, PosizioneRiga, 1)
                ImpContingenzaRiga = VBLeggeImporti.ImpContingenza(MansioneRiga, DataCorrenteRiga, AnnoCS)
                ' From 1 Jul 2003 the table amount already includes contingenza, so contingenza is
                ' subtracted to keep stipendio + Contingenza equal to it. Example: table 20000 and
                ' contingenza 6000 give stipendio 20000 (total 26000) before that date and 14000
                ' (total 20000) from it.
                If DataCorrenteRiga < DateSerial(2003, 7, 1) Then
                    RigoCurrente.Item("stipendio") = ImpStipendioMensile
                Else
                    RigoCurrente.Item("stipendio") = ImpStipendioMensile - ImpContingenzaRiga
                End If
                RigoCurrente.Item("Contingenza") = ImpContingenzaRiga
                ' The cutoff is 2 Jan 1996, so a row on 1 Jan 1996, such as the forced 150 row,
                ' still uses the function tables. From 1999 the monthly additional compensation
                ' and equalisation element are multiplied by 12. Rows in between get 0.
                If DataCorrenteRiga <= #12/31/1995#.AddDays(2) Then
                    RigoCurrente.Item("Funzione") = VBLeggeImporti.ImpFunzione(ClasseFunzioneCorr, MansioneRiga, DataCorrenteRiga) + VBLeggeImporti.ImpAumentiFunz(DataCorrenteRiga, MansioneRiga, PosizioneRiga)
                Else
                    If DataCorrenteRiga >= DateSerial(1999, 1, 1) Then
                        RigoCurrente.Item("Funzione") =
                                        VBLeggeImporti.ImpCompAggiuntivo(DataCorrenteRiga, AnnoClasseStipendioRiga, MansioneRiga, ClasseFunzioneCalcolo) * 12 +
                                        VBLeggeImporti.ImpElementoPerequativo(DataCorrenteRiga, AnnoClasseStipendioRiga, MansioneRiga, ClasseFunzioneCalcolo) * 12
                    Else
                        RigoCurrente.Item("Funzione") = 0
                    End If
                End If
                Dim ImpFisso As Decimal
                ImpFisso = VBLeggeImporti.ImportiFissi(MansioneRiga, DataCorrenteRiga)
                RigoCurrente.Item("ImportoFisso") = ImpFisso
                TipoVacanza = ""
                ' TipoVacanza is reset before each call, and the label left in it routes the
                ' amount. Only the exact texts "Aumento" and "Vacanza Contr." place it, and any
                ' other label sets both columns to 0.
                ImportoVacanza = VBLeggeImporti.VacanzAumento(DataCorrenteRiga, AnnoClasseStipendioRiga, MansioneRiga, TipoVacanza)
                If TipoVacanza = "Aumento" Then
                    RigoCurrente.Item("Vacanza") = 0
                    RigoCurrente.Item("Aumento") = ImportoVacanza
                ElseIf TipoVacanza = "Vacanza Contr." Then
                    RigoCurrente.Item("Vacanza") = ImportoVacanza
                    RigoCurrente.Item("Aumento") = 0
                Else
                    'Leggi 21 pag 71 pubblicazione gazzetta ufficiale 1 Agosto 2003
                    'caso della vacanza contrattuale non eliminata ma solo ridotta (decreto interministeriale 6/10/2003
                    ' La differenza di 43,25 Euro è già nel DB
                    RigoCurrente.Item("Vacanza") = 0
                    RigoCurrente.Item("Aumento") = 0
                End If
                'Cal. Compenso Aggiuntivi
                If RigoCurrente.Item("OreAggiuntive") > 0 Then
                    ' The test uses the calculation date, not the row date. From July 2003
                    ' contingenza is added back, because stipendio then excludes it. Example:
                    ' stipendio 14000, contingenza 6000, 36 contract hours and 6 extra hours give
                    ' 20000/36×6 ≈ 3333.33.
                    If DataCorrenteCalcolo < DateSerial(2003, 7, 1) Then
                        ImpOrario = (RigoCurrente.Item("stipendio")) / RigoCurrente.Item("OreContratto")
                    Else
                        ImpOrario = (RigoCurrente.Item("stipendio") + RigoCurrente.Item("Contingenza")) / RigoCurrente.Item("OreContratto")
                    End If
                    RigoCurrente.Item("CompensoOreAggiuntive") = (ImpOrario * RigoCurrente.Item("OreAggiuntive"))
                Else
                    RigoCurrente.Item("CompensoOreAggiuntive") = 0
                End If

                ' Same rate rule for the Oreinpiu hours.
                If RigoCurrente.Item("Oreinpiu") > 0 Then
                    If DataCorrenteCalcolo < DateSerial(2003, 7, 1) Then
                        ImpOrario = (RigoCurrente.Item("stipendio")) / RigoCurrente.Item("OreContratto")
                    Else
                        ImpOrario = (RigoCurrente.Item("stipendio") + RigoCurrente.Item("Contingenza")) / RigoCurrente.Item("OreContratto")
                    End If
                    RigoCurrente.Item("CompensoOreinpiu") = (ImpOrario * RigoCurrente.Item("Oreinpiu"))
                Else
                    RigoCurrente.Item("CompensoOreinpiu") = 0
                End If

                ' The total adds stipendio, contingenza, function, Oreinpiu pay, ad personam,
                ' fixed amount, vacanza, increase and additional pension amount.
                ' CompensoOreAggiuntive is not part of it, and the monthly routines add it
                ' separately.
                RigoCurrente.Item("Totale") = RigoCurrente.Item("stipendio") +
                    RigoCurrente.Item("Contingenza")
                RigoCurrente.Item("Totale") = RigoCurrente.Item("Totale") +
                    (RigoCurrente.Item("Funzione") +
                    RigoCurrente.Item("CompensoOreinpiu"))
                RigoCurrente.Item("Totale") = RigoCurrente.Item("Totale") + RigoCurrente.Item("AdPersonam")
                RigoCurrente.Item("Totale") = RigoCurrente.Item("Totale") + (RigoCurrente.Item("ImportoFisso") + RigoCurrente.Item("Vacanza"))
                RigoCurrente.Item("Totale") = RigoCurrente.Item("Totale") + (RigoCurrente.Item("Aumento") + RigoCurrente.Item("ImportoAggiuntivoPensione"))

            Next
        End If

        '********************
        'devo prendere gli ultimi emolumenti
        '*********************
        If DatiAnagrafe.DataInizioUsoEmolumenti < DatiAnagrafe.DataPensione Then
            ' Career rows from emolument start to the pension date, both inclusive, are copied
            ' again here and priced from emoluments instead of the pay tables.
            Filtro = "DataCorrente >= #" & DataInizioUso.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) &
            "#  AND DataCorrente <= #" &
            DataPensione.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"

            'prendi dalla carriera tutte le voci riferite al periodo degli emolumenti
            For Each RigoCorrente As DataRow In VbAvvioPensione.DsCarriera.DatiCarriera.Select(Filtro)

                MotivazioneRiga = RigoCorrente.Item("CodiceMotivazione")
                DataCorrenteRiga = RigoCorrente.Item("DataCorrente")
                Select Case MotivazioneRiga
                    Case 5, 9, 49, 50
                    Case Else
                        Dim RigoNewTabella As DataRow
                        RigoNewTabella = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.NewRow
                        RigoNewTabella("CodiceDipende") = CodiceDipendente
                        RigoNewTabella("CodiceMotivazione") = RigoCorrente.Item("CodiceMotivazione")
                        RigoNewTabella("DataCorrente") = RigoCorrente.Item("DataCorrente")
                        RigoNewTabella("annoclassestipendio") = RigoCorrente.Item("annoclassestip")
                        RigoNewTabella("posizionestipendio") = RigoCorrente.Item("scattostip")
                        RigoNewTabella("classefunzione") = RigoCorrente.Item("annoclassestip")
                        RigoNewTabella("mansione") = RigoCorrente.Item("mansionestipendio")
                        RigoNewTabella("orefatte") = RigoCorrente.Item("orefatte")
                        RigoNewTabella("orecontratto") = RigoCorrente.Item("oremansione")
                        ' Unlike the 1991 copy, the hours ratio is read from the career column
                        ' instead of being computed from the hours.
                        RigoNewTabella("rapportoore") = RigoCorrente.Item("RapportoOre")
                        RigoNewTabella("oreaggiuntive") = RigoCorrente.Item("oreaggiuntive")
                        If Not IsDBNull(RigoCorrente.Item("importoadpersonam")) Then
                            RigoNewTabella("adpersonam") = RigoCorrente.Item("importoadpersonam") * 12
                        Else
                            RigoNewTabella("adpersonam") = 0 'adpersonam
                        End If
                        If Not IsDBNull(RigoCorrente.Item("ImportoAggiuntivoPensione")) Then
                            RigoNewTabella("ImportoAggiuntivoPensione") = RigoCorrente.Item("ImportoAggiuntivoPensione")
                        Else
                            RigoNewTabella("ImportoAggiuntivoPensione") = 0
                        End If
                        If Not IsDBNull(RigoCorrente.Item("ImportoAggiuntivoTFS_TFR")) Then
                            RigoNewTabella("ImportoAggiuntivoBuonuscita") = RigoCorrente.Item("ImportoAggiuntivoTFS_TFR")
                        Else
                            RigoNewTabella("ImportoAggiuntivoBuonuscita") = 0
                        End If
                        Dim AnnoCorr, MeseCorr As Integer
                        AnnoCorr = DataCorrenteRiga.Year
                        MeseCorr = DataCorrenteRiga.Month
                        ' Anno and NumeroMese are compared as quoted values, together: earlier
                        ' years, or the same year up to this month. The last row in year and month
                        ' order supplies the amounts. With no match, k is -1 and the indexing raises.
                        Filtro = "Codicelavoratore like '" & CodiceDipendente &
                            "'   and (Anno < '" & AnnoCorr & "' or (Anno = '" & AnnoCorr &
                            "' and NumeroMese <= '" & MeseCorr & "'))"

                        Ordinamento = "Anno ASC, NumeroMese ASC"
                        Dim RigheArray As DataRow()
                        ' Select with a sort string returns the rows already ordered, so the last
                        ' element is the latest month at or before the career date.
                        RigheArray = VbAvvioPensione.DsArcPensDip.Tables("CompensiMensiliTotali").Select(Filtro, Ordinamento)
                        Dim k As Integer
                        k = RigheArray.Length - 1
                        Call AggiornaImportiRiepilogoDaEmolummenti(RigheArray(k), RigoNewTabella)
                        VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.Rows.Add(RigoNewTabella)
                End Select
            Next

            'aggiunge una riga per ogni mese degli emolumenti
            Filtro = "Codicelavoratore like '" & CodiceDipendente & "'"
            Ordinamento = "Anno ASC, NumeroMese ASC"
            Dim RigheEmol As DataRow()
            ' All emolument records of the employee, in year and month order, whatever the date.
            ' The date window is applied in the loop.
            RigheEmol = VbAvvioPensione.DsArcPensDip.Tables("CompensiMensiliTotali").Select(Filtro, Ordinamento)
            ' With no records the method stops here. The career rows already added stay in the
            ' summary without the monthly emolument rows.
            If RigheEmol.Length = 0 Then
                MsgBar("Stipendi Mensili da emolumenti non Fatto per mancanza dati tabella importi", 0)
                Return False
            End If
            If RigheEmol.Length > 0 Then
                For IndEmol As Integer = 0 To RigheEmol.Length - 1
                    Dim DataEmolRiga As DateTime
                    ' DateSerial normalises month overflow, so a NumeroMese of 13 gives 1 January
                    ' of the following year.
                    DataEmolRiga = DateSerial(RigheEmol(IndEmol)("Anno"), RigheEmol(IndEmol)("NumeroMese"), 1)
                    ' Both bounds are excluded: the start month is covered by the motivation-65
                    ' row and by any career row copied above, and the pension month is left out.
                    If DataEmolRiga > DataInizioUso And DataEmolRiga < DataPensione Then
                        Dim RigoEmolumento As DataRow
                        RigoEmolumento = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.NewRow
                        RigoEmolumento("CodiceDipende") = CodiceDipendente
                        ' Every monthly emolument row gets code 160 with these fixed structure
                        ' values. Its amounts all come from the record.
                        RigoEmolumento("CodiceMotivazione") = 160
                        RigoEmolumento("DataCorrente") = DataEmolRiga
                        RigoEmolumento("annoclassestipendio") = 0
                        RigoEmolumento("posizionestipendio") = 0
                        RigoEmolumento("classefunzione") = 0
                        RigoEmolumento("mansione") = 13
                        RigoEmolumento("orefatte") = 36
                        RigoEmolumento("orecontratto") = 36
                        RigoEmolumento("rapportoore") = 1
                        RigoEmolumento("oreaggiuntive") = 0
                        RigoEmolumento("adpersonam") = 0
                        RigoEmolumento("ImportoAggiuntivoPensione") = 0
                        RigoEmolumento("ImportoAggiuntivoBuonuscita") = 0
                        Call AggiornaImportiRiepilogoDaEmolummenti(RigheEmol(IndEmol), RigoEmolumento)
                        VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.Rows.Add(RigoEmolumento)
                    End If
                Next
            End If
        End If
        '********************************
        'modifica 30 settembre 2014
        '*********************************
        If DatiAnagrafe.OpzioneTuttoContributivo = True And DatiAnagrafe.Sesso = "F" Then
            Dim DataPrimoStipendio As Date
            ' The earliest date is needed, so the view is sorted by date again before reading
            ' index 0. An empty summary raises here.
            VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.DefaultView.Sort = "DataCorrente ASC"
            DataPrimoStipendio = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.DefaultView(0).Item("DataCorrente")
            ' When the forced 152 row was already added earlier, the first date is 1 Jan 1992 and
            ' no second row is created.
            If DataPrimoStipendio > #12/31/1992# Then
                Dim RigaDonne As DataRow
                Dim IRiga As Integer
                VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Sort = "CodiceMotivazione"
                IRiga = VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Find("101")
                Dim MansioneDonne As Integer = VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Item(IRiga).Item("MansioneStipendio")
                Dim OreDonne As Integer = VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Item(IRiga).Item("oremansione")
                RigaDonne = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.NewRow
                ' The pay-table lookups use the employee's CodiceMansione(True) at class 0 and
                ' position 0, while the mansione column takes the motivation-101 career value.
                Dim IndRig As Integer = DatiAnagrafe.CodiceMansione(True)
                Dim importi_fonte As Decimal = VBLeggeImporti.ImpStipendi(0, IndRig, #1/1/1992#)
                importi_fonte = importi_fonte + VBLeggeImporti.ImpAumentiStip(#1/1/1992#, IndRig, 0, 1)
                Dim ImpContin As Decimal = VBLeggeImporti.ImpContingenza(IndRig, #1/1/1992#, AnnoCS)
                Dim ipfunz As Decimal = VBLeggeImporti.ImpFunzione(0, IndRig, #1/1/1992#) + VBLeggeImporti.ImpAumentiFunz(#1/1/1992#, IndRig, 0)
                Dim DescrMotivDonne As String = ""
                Call DatiMotivazione(152, DescrMotivDonne)
                With RigaDonne
                    .Item("CodiceDipende") = CodiceDipendente
                    .Item("CodiceMotivazione") = 152
                    .Item("TipoMotivazione") = DescrMotivDonne
                    .Item("DataCorrente") = #1/1/1992#
                    .Item("annoclassestipendio") = 0
                    .Item("posizionestipendio") = 0
                    .Item("classefunzione") = 0
                    .Item("mansione") = MansioneDonne
                    .Item("orefatte") = OreDonne
                    .Item("orecontratto") = OreDonne
                    .Item("rapportoore") = 1
                    .Item("oreaggiuntive") = 0
                    .Item("adpersonam") = 0 'adpersonam
                    .Item("ImportoAggiuntivoPensione") = 0
                    .Item("ImportoAggiuntivoBuonuscita") = 0
                    .Item("stipendio") = importi_fonte
                    .Item("Contingenza") = ImpContin
                    .Item("Funzione") = ipfunz
                    .Item("CompensoOreinpiu") = 0
                    .Item("Aumento") = 0
                    .Item("AdPersonam") = 0
                    .Item("oreaggiuntive") = 0
                    .Item("Vacanza") = 0
                    .Item("ImportoFisso") = VBLeggeImporti.ImportiFissi(IndRig, #1/1/1992#)

                    ' Same total formula as the career rows. Vacanza is zero here, so it is left
                    ' out.
                    .Item("Totale") = .Item("stipendio") + .Item("Contingenza")
                    .Item("Totale") = .Item("Totale") + (.Item("Funzione") + .Item("CompensoOreinpiu"))
                    .Item("Totale") = .Item("Totale") + .Item("AdPersonam")
                    .Item("Totale") = .Item("Totale") + .Item("ImportoFisso")
                    .Item("Totale") = .Item("Totale") + (.Item("Aumento") + .Item("ImportoAggiuntivoPensione"))
                End With
                VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.Rows.Add(RigaDonne)
            End If
        End If
        '******************************
        'Le righe precedenti all'immissione giuridica non sono di ruolo
        '******************************
        Filtro = "DataCorrente < #" & DatiAnagrafe.DataImmissioneGiuridica.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        ' Marks every summary row dated before the legal hire date as not on the permanent staff.
        ' Rows on or after that date keep the table's Ruolo value.
        For Each Rigo As DataRow In VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.Select(Filtro)
            Rigo.Item("Ruolo") = False
        Next
        Return True

' Shows the error and leaves with the default False, since no return value was set before the
' jump.
GestisciErrore:
        ShowError()
        Exit Function
    End Function

    ''' <summary>
    ''' Sets the amount columns of a summary row from one monthly emolument record. Missing
    ''' components count as zero, and each one is multiplied by 12 to give the yearly figures the
    ''' summary holds: stipendio to stipendio, IIS to Contingenza, CompensiAccessori to Funzione,
    ''' AltriCompensi02 to AdPersonam and AltriCompensi01 to ImportoFisso. Vacanza, Aumento and
    ''' Oreinpiu pay are set to zero, and Totale is rebuilt with the same formula as the career
    ''' rows. Returns False after showing the error.
    ''' </summary>
    Friend Function AggiornaImportiRiepilogoDaEmolummenti(ByVal RigaEmol As DataRow,
                                               ByRef RigaRiepilogo As DataRow) As Boolean
        Try
            'Effettua il calcolo dello stipendio Mensile da Emolumenti
            Dim Ann As Integer
            Ann = RigaEmol.Item("Anno")
            ' The row's date must be set before this call. Both callers set it.
            Dim DataC As DateTime = RigaRiepilogo.Item("DataCorrente")
            Dim coeff As Single = 1.0F
            ' Applies when the latest record found for a 2002-or-later row belongs to an earlier
            ' year. Example: a 2001 record with 3,000,000 a month on a 2002 row gives
            ' 3,000,000×12/1936.27 ≈ 18,592.6.
            If Ann < 2002 And DataC.Year >= 2002 Then
                coeff = 1 / 1936.27F
            End If
            Dim Stip As Decimal = 0
            Dim Ias As Decimal = 0
            Dim AccComp As Decimal = 0
            Dim AltCom1 As Decimal = 0
            Dim AltCom2 As Decimal = 0
            If Not IsDBNull(RigaEmol.Item("stipendio")) Then Stip = Stip + RigaEmol.Item("stipendio")
            If Not IsDBNull(RigaEmol.Item("AltriCompensi01")) Then AltCom1 = AltCom1 + RigaEmol.Item("AltriCompensi01")
            If Not IsDBNull(RigaEmol.Item("AltriCompensi02")) Then AltCom2 = AltCom2 + RigaEmol.Item("AltriCompensi02")
            If Not IsDBNull(RigaEmol.Item("IIS")) Then Ias = Ias + RigaEmol.Item("IIS")
            If Not IsDBNull(RigaEmol.Item("CompensiAccessori")) Then AccComp = AccComp + RigaEmol.Item("CompensiAccessori")
            ' Each yearly figure is converted to Single before the coefficient is applied.
            RigaRiepilogo.Item("stipendio") = Convert.ToSingle(Stip * 12) * coeff
            RigaRiepilogo.Item("Contingenza") = Convert.ToSingle(Ias * 12) * coeff
            RigaRiepilogo.Item("Funzione") = Convert.ToSingle(AccComp * 12) * coeff
            RigaRiepilogo.Item("CompensoOreinpiu") = 0
            RigaRiepilogo.Item("AdPersonam") = Convert.ToSingle(AltCom2 * 12) * coeff
            RigaRiepilogo.Item("ImportoFisso") = Convert.ToSingle(AltCom1 * 12) * coeff
            RigaRiepilogo.Item("Vacanza") = 0
            RigaRiepilogo.Item("Aumento") = 0
            RigaRiepilogo.Item("Totale") = RigaRiepilogo.Item("stipendio") + RigaRiepilogo.Item("Contingenza")
            RigaRiepilogo.Item("Totale") = RigaRiepilogo.Item("Totale") + (RigaRiepilogo.Item("Funzione") + RigaRiepilogo.Item("CompensoOreinpiu"))
            RigaRiepilogo.Item("Totale") = RigaRiepilogo.Item("Totale") + RigaRiepilogo.Item("AdPersonam")
            RigaRiepilogo.Item("Totale") = RigaRiepilogo.Item("Totale") + (RigaRiepilogo.Item("ImportoFisso") + RigaRiepilogo.Item("Vacanza"))
            ' ImportoAggiuntivoPensione must already hold a value. Both callers set it to the
            ' career value or 0 first.
            RigaRiepilogo.Item("Totale") = RigaRiepilogo.Item("Totale") + (RigaRiepilogo.Item("Aumento") + RigaRiepilogo.Item("ImportoAggiuntivoPensione"))
        Catch ex As Exception
            MostraErrore(ex, "0", "Carica Importo emolumento")
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Writes StipendiMensiliTFR month by month, from the summary row dated DataInizioTFR up to the
    ''' end-of-relationship row (code 27). Each summary row's annual amounts apply to the months up
    ''' to the next row's date. It needs rows with codes 27 and 2 and a row exactly on the TFR start
    ''' date. It returns False when the settings mean no TFR is due.
    ''' </summary>
    Friend Function CalcolaStipendiMensiliperTFR() As Boolean
        On Error GoTo GestisciErrore

        '*****************************
        'Prende Importi mensili degli stipendi dalla tabella Riepilogo
        'fino alla data di fine rapporto
        '*****************************
        Dim DataImmissioneGiuridica, DataFineCalcolo As DateTime
        Dim TipoCalcoloTFS_TFR As Integer
        Dim DataCessazLav As DateTime
        Dim DataInizioCalcolo As DateTime
        Dim TipoDiCalcolo As Integer
        Dim DataCalcoloStip As DateTime
        Dim DataMensile As Date

        If VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.Rows.Count = 0 Then
            MsgBar("Calcolo Stipendi mensili non Fatto per mancanza dati tabela importi", 0)
            Return False
        End If
        '1  calcola tfs calc. per gli altri tfs
        '2 calcola tfr
        DataImmissioneGiuridica = DatiAnagrafe.DataImmissioneGiuridica
        TipoCalcoloTFS_TFR = DatiAnagrafe.TipoCalcoloTFS_TFR
        DataCessazLav = DateValue(DatiAnagrafe.DataCessazioneLavoro)
        TipoDiCalcolo = 0


        ' Only decides whether to go on. The start date chosen here is replaced further down by
        ' DatiAnagrafe.DataInizioTFR.
        Select Case TipoCalcoloTFS_TFR
            Case 1
                'Calcolo con retributivo
                MsgBar("Calcolo fatto con il metodo retributivo e quindi non si calcola il TFR", 0)
                TipoDiCalcolo = 1
                Return False
            Case 2
                'Tutto Contributivo
                DataInizioCalcolo = DatiAnagrafe.DataInizioTFR
                TipoDiCalcolo = 2
            Case 0
                ' Type 0: hire after 2000 goes on, hire by end of 2000 goes on only when work ends
                ' on or after 31 Dec 2010, and otherwise the method stops.
                If DataImmissioneGiuridica > #12/31/2000# Then
                    DataInizioCalcolo = DataImmissioneGiuridica
                    TipoDiCalcolo = 3
                ElseIf DataImmissioneGiuridica <= #12/31/2000# Then
                    If DataCessazLav >= #12/31/2010# Then
                        MsgBar("Si Calcola Il TFS e il TFR", 0)
                        DataInizioCalcolo = #12/31/2010#.AddDays(1)
                        TipoDiCalcolo = 2
                    Else
                        MsgBar("Si Calcola Il TFS e non il TFR", 0)
                        TipoDiCalcolo = 1
                        Return False
                    End If
                End If
        End Select

        '*************************
        'Trova la posizione della data fine calcolo
        '*************************

        VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.DefaultView.Sort = "CodiceMotivazione"
        Dim RigFC As Integer
        ' Find needs the view sorted on CodiceMotivazione. If several code-27 rows exist, any one
        ' of them may be returned.
        RigFC = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.DefaultView.Find("27") 'Fine rapporto

        If RigFC < 0 Then
            MsgBar("ERRORE: Non è stata fornita la data di fine lavoro", 0)
            Return False
        End If
        DataFineCalcolo = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.DefaultView.Item(RigFC).Item("DataCorrente")
        ' A code-2 row must also exist, otherwise the method stops.
        RigFC = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.DefaultView.Find("2")
        If RigFC < 0 Then
            MsgBar("ERRORE: Non è stata fornita la data di calcolo stipendio", 0)
            Return False
        End If
        DataCalcoloStip = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.DefaultView.Item(RigFC).Item("DataCorrente")
        '************************************************
        'Trova la posizione di partenza iniziale del calcolo
        '*************************************************
        Dim DataInizioRiga As DateTime

        DataInizioCalcolo = DatiAnagrafe.DataInizioTFR
        VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.DefaultView.Sort = "DataCorrente"
        ' Exact match only: the TFR start must fall on a summary date. The index found is the
        ' row's position in date order and becomes the loop cursor.
        RigFC = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.DefaultView.Find(DataInizioCalcolo)
        If RigFC < 0 Then
            MsgBar("ERRORE: Non è stata fornita la data di inizio TFR", 0)
            Return False
        End If
        DataInizioRiga = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.DefaultView.Item(RigFC).Item("DataCorrente")

        ' The end date must be strictly after the start row, otherwise the loop below would not
        ' end properly.
        If Not DataFineCalcolo > DataInizioRiga Then
            MsgBar("La data di fine rapporto lavoro è precedente alla data di inizio TFR", 0)
            Return False
        End If

        Dim MeseMensile, AnnoMensile, DiffMese As Integer

        MeseMensile = DataInizioRiga.Month
        AnnoMensile = DataInizioRiga.Year
        DataMensile = DataInizioRiga
        DiffMese = RigFC
        Dim PosDurataStipendio As Integer = 1
        Dim DataCorrThen As DateTime

        '**********************
        'il ciclo deve continuare finchè non raggiunge la data di cessazione
        '********************
        If DataMensile < #12/31/2001# Then PosDurataStipendio = 1936

        Do
            Dim ImpStipMensile, ImpCont, ImpTotMens As Decimal
            Dim RigaImpMensile, RigaImpRiepilogo As DataRow
            Dim Differenza As Decimal

            RigaImpRiepilogo = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.DefaultView.Item(DiffMese).Row
            ' The part-time ratio scales every component except CompensoOreAggiuntive.
            Differenza = RigaImpRiepilogo.Item("OreFatte") / RigaImpRiepilogo.Item("Orecontratto")
            ImpStipMensile = RigaImpRiepilogo.Item("stipendio") * Differenza
            ImpStipMensile = ImpStipMensile + (RigaImpRiepilogo.Item("ImportoFisso") * Differenza)
            ImpStipMensile = ImpStipMensile + (RigaImpRiepilogo.Item("Vacanza") * Differenza)
            ImpStipMensile = ImpStipMensile + (RigaImpRiepilogo.Item("AdPersonam") * Differenza)
            ImpStipMensile = ImpStipMensile + (RigaImpRiepilogo.Item("Aumento") * Differenza)
            'Elemento perequativo già ridotto in Pensioni/Importi
            ImpStipMensile = ImpStipMensile + RigaImpRiepilogo.Item("CompensoOreAggiuntive")

            ' Yearly to monthly. Example: stipendio 20000, fixed 1200 and contingenza 6000 at
            ' 18/36 hours give 883.33 + 250 = 1133.33 a month from 2002.
            ImpStipMensile = ImpStipMensile / 12
            ImpCont = (RigaImpRiepilogo.Item("Contingenza") * Differenza) / 12
            ImpTotMens = (ImpStipMensile + ImpCont) / PosDurataStipendio
            ' One row per month until the month reaches the next summary row's date. Stipendio and
            ' Contingenza are stored without the 1936 divisor, while Totale and the accruals use
            ' it.
            Do
                RigaImpMensile = VbAvvioPensione.DsCalcoli.StipendiMensiliTFR.NewRow
                RigaImpMensile.Item("Mese") = MeseMensile
                RigaImpMensile.Item("Anno") = AnnoMensile
                RigaImpMensile.Item("stipendio") = ImpStipMensile
                RigaImpMensile.Item("Contingenza") = ImpCont
                RigaImpMensile.Item("Totale") = ImpTotMens
                Dim TfrAccantonato As Decimal
                Dim TfrAccDecurt As Decimal
                Dim TfrAccDeTot As Decimal
                Dim ImponibileRivalsa As Decimal
                Dim TfrSomma As Decimal

                ' With the rates at 100 this is 7.41% of each part. Example: 883.33 gives 65.45
                ' and 250 gives 18.53, for a gross 83.98. The 0.5% deduction on 1133.33 is 5.67,
                ' leaving 78.31 net.
                TfrAccantonato = ImpStipMensile / PosDurataStipendio * AliquotaStipendioTFR * 7.41 / 10000
                TfrAccDecurt = ImpCont / PosDurataStipendio * AliquotaIISTFR * 7.41 / 10000

                TfrAccDeTot = TfrAccantonato + TfrAccDecurt
                ImponibileRivalsa = ImpTotMens
                TfrSomma = TfrAccantonato + TfrAccDecurt
                Dim RivalsaTFR As Decimal
                Dim TFRNetto As Decimal
                RivalsaTFR = ImponibileRivalsa * 0.5 / 100
                TFRNetto = TfrSomma - RivalsaTFR

                RigaImpMensile.Item("TfrBase") = TfrAccDeTot
                RigaImpMensile.Item("AliquotaIIS") = AliquotaIISTFR
                RigaImpMensile.Item("AliquotaStipendio") = AliquotaStipendioTFR

                RigaImpMensile.Item("TfrLordo") = TfrSomma
                RigaImpMensile.Item("Rivalsa") = RivalsaTFR
                RigaImpMensile.Item("TfrNetto") = TFRNetto
                VbAvvioPensione.DsCalcoli.StipendiMensiliTFR.Rows.Add(RigaImpMensile)
                ' The counter runs 1 to 13: month 13 is dated 1 December of the same year, and 14
                ' wraps to January of the next year, so each full year yields 13 rows.
                MeseMensile = MeseMensile + 1
                If MeseMensile > 13 Then
                    MeseMensile = 1
                    AnnoMensile = AnnoMensile + 1
                    DataMensile = DateSerial(AnnoMensile, MeseMensile, 1)
                ElseIf MeseMensile = 13 Then
                    DataMensile = DateSerial(AnnoMensile, 12, 1)
                Else
                    DataMensile = DateSerial(AnnoMensile, MeseMensile, 1)
                End If
                ' The divisor is worked out again for the month about to be written.
                If DataMensile < #12/31/2001# Then
                    PosDurataStipendio = 1936
                Else
                    PosDurataStipendio = 1
                End If
                'caso in cui 13 mensilità ed il mese aggiuntivo coincide
                RigaImpRiepilogo = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.DefaultView(DiffMese + 1).Row
                DataCorrThen = RigaImpRiepilogo.Item("Datacorrente")
            Loop While DataMensile < DataCorrThen
            ' Moves to the next summary row. The outer loop ends once the month reaches the
            ' end-of-relationship date.
            DiffMese = DiffMese + 1
            If Not DataMensile < DataFineCalcolo Then Exit Do
        Loop While DataMensile < DataFineCalcolo

        Return True

GestisciErrore:
        ' Error 1 resumes silently. Any other error shows number, source and description and then
        ' also resumes at the next statement, so a failing step does not end the method.
        Select Case Err.Number
            Case 1
                Resume Next
        End Select
        Dim MsgErr As String = "Errore # " & Str(Err.Number) & " generato da " & Err.Source & Chr(13) & Err.Description
        MsgBox(MsgErr, , "Errore")
        Resume Next

    End Function


    ''' <summary>
    ''' Expands the summary into ImportiStipendiMensili from its first date to its last. Each
    ''' summary row's annual amounts fill the months up to the next row's date, divided by 12, and
    ''' also by 1936 for months before 31 Dec 2001. Months run 1 to 13 as in the TFR routine. Rows
    ''' are appended, so the caller must clear the table first.
    ''' </summary>
    Friend Function CalcolaStipendiMensili() As Boolean
        On Error GoTo GestisciErrore

        '*****************************
        'Prende Importi mensili degli stipendi dalla tabella Riepilogo e li inserisce nella tabella mensile
        '*****************************
        Dim DiffMese As Integer
        Dim RigaImpMensile As DataRow
        Dim RigheRiepilogoImportiStipendiView As DataView   'View tabella Riepilogo importi stipendi 
        Dim DataLimiteAumenti, DataCorrenteRiepilogo As DateTime
        Dim DurataGg As Single

        If VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.Rows.Count = 0 Then
            MsgBar("Calcolo Stipendi mensili non Fatto per mancanza dati tabella importi", 0)
            Return False
        End If


        DiffMese = 0
        ' A separate view, so sorting here leaves the table's DefaultView order used elsewhere
        ' unchanged.
        RigheRiepilogoImportiStipendiView = New DataView(VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi)
        RigheRiepilogoImportiStipendiView.Sort = "DataCorrente ASC"
        DataCorrenteRiepilogo = RigheRiepilogoImportiStipendiView(DiffMese).Item("DataCorrente") 'inizio
        DataLimiteAumenti = RigheRiepilogoImportiStipendiView(RigheRiepilogoImportiStipendiView.Count - 1).Item("DataCorrente") 'fine

        Dim MeseMensile, AnnoMensile As Integer
        Dim DataMensile As Date
        MeseMensile = DataCorrenteRiepilogo.Month
        AnnoMensile = DataCorrenteRiepilogo.Year
        DataMensile = DataCorrenteRiepilogo
        Dim DataImmissioneGiuridica As DateTime = DatiAnagrafe.DataImmissioneGiuridica
        Do
            Dim DataMenPrePensione As DateTime = DataMensile
            Dim MeseMensPrePensione As Integer = MeseMensile
            Dim AnnoMensPrePensione As Integer = AnnoMensile
            Dim DataMensilePass As DateTime = DataMensile
            Dim Arrotonda As Integer = 1
            Dim ImportoMensile, ImpadPersMese, ImpSAggMen As Decimal
            DurataGg = 1.0F
            ' A row dated exactly 31 Dec 1995 is stepped over, so its amounts are never used for
            ' any month.
            If RigheRiepilogoImportiStipendiView(DiffMese).Item("DataCorrente") = #12/31/1995# Then
                'forzatura 
                DiffMese = DiffMese + 1
            End If
            ' The next row's month becomes the end of this row's span. The last row gets an end
            ' equal to the current month, so it writes a single month.
            If DiffMese < RigheRiepilogoImportiStipendiView.Count - 1 Then
                DataMenPrePensione = RigheRiepilogoImportiStipendiView(DiffMese + 1).Item("Datacorrente")
                MeseMensPrePensione = Month(DataMenPrePensione)
                AnnoMensPrePensione = Year(DataMenPrePensione)
                DataMensile = DateSerial(AnnoMensPrePensione, MeseMensPrePensione, 1)
            Else
                DataMensile = DataMensilePass
            End If
            Do
                ImportoMensile = 0
                ImpadPersMese = 0
                ImpSAggMen = 0
                If DataMensilePass < #12/31/2001# Then
                    Arrotonda = 1936
                End If
                RigaImpMensile = VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.NewRow
                Dim RigaImpRiepilogo As DataRowView
                RigaImpRiepilogo = RigheRiepilogoImportiStipendiView(DiffMese)
                RigaImpMensile.Item("CodiceDipende") = VbAvvioPensione.CodiceDipende
                RigaImpMensile.Item("Anno") = AnnoMensile
                RigaImpMensile.Item("Mese") = MeseMensile
                If DataMensilePass < DataImmissioneGiuridica Then RigaImpMensile.Item("Ruolo") = False

                ' Example: an annual 24000 from 2002 gives 2000 a month. Before that, 46,464,000 /
                ' (12×1936) also gives 2000.
                DurataGg = 1.0 / (12 * Arrotonda)
                ImpadPersMese = RigaImpRiepilogo.Item("stipendio")
                ImpadPersMese = ImpadPersMese + RigaImpRiepilogo.Item("ImportoFisso")
                If Not IsDBNull(RigaImpRiepilogo.Item("Vacanza")) Then
                    ImpadPersMese = ImpadPersMese + RigaImpRiepilogo.Item("Vacanza")
                End If

                ' Before 1996 the function amount is part of the base salary. From 1996 it goes to
                ' Aggiuntivi together with the extra-hours pay.
                If DataMensilePass < #12/31/1995# Then
                    ImpadPersMese = ImpadPersMese + RigaImpRiepilogo.Item("Funzione")
                Else
                    ImpSAggMen = ImpSAggMen + RigaImpRiepilogo.Item("Funzione")
                End If
                ImpadPersMese = ImpadPersMese + RigaImpRiepilogo.Item("Adpersonam")
                ImpadPersMese = ImpadPersMese + RigaImpRiepilogo.Item("Aumento")
                ' Oreinpiu pay is added to stipendio but not to stipendiobase.
                ImportoMensile = ImpadPersMese + RigaImpRiepilogo.Item("CompensoOreinPiu")
                RigaImpMensile.Item("OrarioMansione") = RigaImpRiepilogo.Item("OreContratto")
                RigaImpMensile.Item("OreFatte") = RigaImpRiepilogo.Item("OreFatte")
                Dim Rapporto As Single = RigaImpRiepilogo.Item("RapportoOre")
                RigaImpMensile.Item("Rapportoore") = Rapporto
                RigaImpMensile.Item("stipendio") = ImportoMensile * DurataGg
                RigaImpMensile.Item("stipendiobase") = ImpadPersMese * DurataGg
                RigaImpMensile.Item("Contingenza") = RigaImpRiepilogo.Item("Contingenza") * DurataGg

                If DurataGg < 1 Then
                    ' The monthly contingenza is scaled by the hours ratio. Example: 6000 a year
                    ' at ratio 0.5 gives 250 a month.
                    RigaImpMensile.Item("Contingenzaeffettiva") = (RigaImpRiepilogo.Item("Contingenza") * DurataGg) * Rapporto
                Else
                    RigaImpMensile.Item("ContingenzaEffettiva") = RigaImpRiepilogo.Item("Contingenza") * DurataGg
                End If
                If Not IsDBNull(RigaImpRiepilogo.Item("CompensoOreAggiuntive")) Then ImpSAggMen = ImpSAggMen + RigaImpRiepilogo.Item("CompensoOreAggiuntive")
                ' In month 13 from 1996 the function amount is taken back out, so the extra row
                ' carries only the extra-hours pay.
                If MeseMensile = 13 And DataMensilePass > #12/31/1995# Then
                    RigaImpMensile.Item("Aggiuntivi") = (ImpSAggMen - RigaImpRiepilogo.Item("Funzione")) * DurataGg
                Else
                    RigaImpMensile.Item("Aggiuntivi") = ImpSAggMen * DurataGg
                End If
                VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Rows.Add(RigaImpMensile)
                MeseMensile = MeseMensile + 1
                If MeseMensile = 13 Then
                    DataMensilePass = DateSerial(AnnoMensile, 12, 1)
                ElseIf MeseMensile > 13 Then
                    MeseMensile = 1
                    AnnoMensile = AnnoMensile + 1
                    DataMensilePass = DateSerial(AnnoMensile, MeseMensile, 1)
                Else
                    DataMensilePass = DateSerial(AnnoMensile, MeseMensile, 1)
                End If
            Loop While DataMensilePass < DataMensile
            ' The last summary date ends the expansion, even when rows remain after a skipped
            ' date.
            If Not DataMensile < DataLimiteAumenti Then Exit Do
            DiffMese = DiffMese + 1

        Loop While DiffMese < RigheRiepilogoImportiStipendiView.Count - 1

        Return True

GestisciErrore:
        ' Error 1 resumes silently. Other errors are shown and execution resumes at the next
        ' statement.
        Select Case Err.Number
            Case 1
                Resume Next
        End Select
        ShowError()
        Resume Next
    End Function
    ''' <summary>
    ''' Appends one summary row built from its arguments. An hours-done value of -1 stands for the
    ''' contract hours. Returns True even when adding the row failed, after showing the error.
    ''' </summary>
    Private Function AggiungeRigaRiepilogoStipendi(ByRef Tabella As DataTable,
                            _CodiceDipende As String,
                             _CodiceMotivazione As Integer,
                              _DataCorrente As DateTime,
                               _AnnoClasseStipendio As Integer,
                                _PosizioneStipendio As Integer,
                                 _ClasseFunzione As Integer,
                                  _Mansione As Integer,
                                   _OreFatte As Integer,
                                    _OreContratto As Integer,
                                     _RapportoOre As Single,
                                      _OreAggiuntive As Integer,
                                       _AdPersonam As Decimal,
                                        _ImportoAggiuntivoPensione As Decimal,
                                         _ImportoAggiuntivoBuonuscita As Decimal) As Boolean
        Try
            If _OreFatte = -1 Then _OreFatte = _OreContratto
            Dim MyRiga As DataRow
            MyRiga = Tabella.NewRow
            MyRiga("CodiceDipende") = _CodiceDipende
            MyRiga("CodiceMotivazione") = _CodiceMotivazione
            MyRiga("DataCorrente") = _DataCorrente
            MyRiga("annoclassestipendio") = _AnnoClasseStipendio
            MyRiga("posizionestipendio") = _PosizioneStipendio
            MyRiga("classefunzione") = _ClasseFunzione
            MyRiga("mansione") = _Mansione
            MyRiga("orefatte") = _OreFatte
            MyRiga("orecontratto") = _OreContratto
            MyRiga("rapportoore") = _RapportoOre
            MyRiga("oreaggiuntive") = _OreAggiuntive
            MyRiga("adpersonam") = _AdPersonam 'adpersonam
            MyRiga("ImportoAggiuntivoPensione") = _ImportoAggiuntivoPensione
            MyRiga("ImportoAggiuntivoBuonuscita") = _ImportoAggiuntivoBuonuscita
            Tabella.Rows.Add(MyRiga)
        Catch ex As Exception
            MostraErrore(ex, "", "AggiungeRigaRiepilogoStipendi")
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Builds ImportiStipendiMensili from the employee's emolument records alone. Each record's
    ''' monthly amounts fill the months up to the next record's month, starting on 1 January of the
    ''' first record's year. Months before 31 Dec 2001 are divided by 1936. The last record's
    ''' amounts are then repeated until the pension date.
    ''' </summary>
    Friend Function CalcolaStipendiMensiliDaEmolumenti() As Boolean
        On Error GoTo GestisciErrore

        '*****************************
        'Prende Importi mensili degli stipendi dalla tabella emolumenti e li inserisce nella tabella mensili
        '*****************************
        Dim Differenza As Single
        Dim DataFineCalcolo As DateTime
        Dim DataInizioCalcolo As DateTime

        Dim ViewEmol As DataView
        ViewEmol = New DataView(VbAvvioPensione.DsArcPensDip.Tables("CompensiMensiliTotali"))
        ' The employee filter uses LIKE with the code as the pattern, and the rows are ordered by
        ' year and month.
        ViewEmol.RowFilter = "Codicelavoratore like '" & DatiAnagrafe.CodiceDipende & "'"
        ViewEmol.Sort = "Codicelavoratore, Anno, numeroMese ASC"

        If ViewEmol.Count = 0 Then
            MsgBar("Stipendi Mensili da emolumenti non Fatto per mancanza dati tabella importi", 0)
            Return False
        End If
        Dim DiffMesiNumeri, posMeseFine, MeseEmol, AnnoFine, AnnoEmol As Integer
        Dim DataMensile As Date
        Dim mese As Integer

        DiffMesiNumeri = 0
        posMeseFine = ViewEmol.Count - 1
        AnnoFine = ViewEmol(posMeseFine).Item("Anno")
        MeseEmol = ViewEmol(posMeseFine).Item("NumeroMese")
        ' The last record's month bounds the main loop. The tail loop after it covers any months
        ' from there to the pension date.
        DataFineCalcolo = DateSerial(AnnoFine, MeseEmol, 1)

        mese = ViewEmol(DiffMesiNumeri).Item("NumeroMese")
        AnnoEmol = ViewEmol(DiffMesiNumeri).Item("Anno")
        ' The first record's amounts also fill the January-to-first-record months of its year. The
        ' first pass reads the second record to find where they stop.
        DataInizioCalcolo = DateSerial(AnnoEmol, 1, 1)
        DataMensile = DataInizioCalcolo

        'Ciclo fino all'ultimo mese degli emolumenti
        Do
            Dim DataInizioMese, DataFineMese As DateTime
            Dim MeseSucc, AnnoSucc As Integer
            Dim ValoreArrotonda As Integer
            Dim RigaImportiEmol As DataRowView
            Dim ImportoMensile, ImpadPersMese, ImpSAggMen As Decimal
            DataInizioMese = DataMensile
            DataFineMese = DataMensile
            ValoreArrotonda = 1
            If DiffMesiNumeri = 0 Then
                mese = 1
                MeseSucc = ViewEmol(DiffMesiNumeri + 1).Item("NumeroMese")
                AnnoSucc = ViewEmol(DiffMesiNumeri + 1).Item("Anno")
                DataInizioMese = DateSerial(AnnoSucc, mese, 1)
                DataMensile = DateSerial(AnnoSucc, MeseSucc, 1)
            ElseIf DiffMesiNumeri < ViewEmol.Count - 1 Then
                MeseSucc = ViewEmol(DiffMesiNumeri + 1).Item("NumeroMese")
                AnnoSucc = ViewEmol(DiffMesiNumeri + 1).Item("Anno")
                DataInizioMese = DateSerial(AnnoSucc, MeseSucc, 1)
                DataMensile = DateSerial(AnnoSucc, MeseSucc, 1)
            Else
                DataMensile = DataFineMese
            End If

            Do
                ImportoMensile = 0
                ImpadPersMese = 0
                ImpSAggMen = 0

                'DataFineMese riguarda la data di cui si sta calcolando il periodo
                If DataFineMese < #12/31/2001# Then
                    ValoreArrotonda = 1936
                End If
                Dim RigaImpMensile As DataRow
                RigaImpMensile = VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.NewRow
                RigaImportiEmol = ViewEmol(DiffMesiNumeri)
                RigaImpMensile.Item("CodiceDipende") = VbAvvioPensione.CodiceDipende
                ' Year and month come from the running counters, while the amounts come from the
                ' current record.
                RigaImpMensile.Item("Anno") = AnnoEmol
                RigaImpMensile.Item("Mese") = mese
                Differenza = 1.0 / ValoreArrotonda

                If Not IsDBNull(RigaImportiEmol("stipendio")) Then
                    ' Stipendio and stipendioBase both hold stipendio plus the two
                    ' other-compensation fields. IIS goes to Contingenza.
                    ImportoMensile = ImportoMensile + RigaImportiEmol("stipendio")
                End If
                If Not IsDBNull(RigaImportiEmol("AltriCompensi01")) Then
                    ImportoMensile = ImportoMensile + RigaImportiEmol("AltriCompensi01")
                End If
                If Not IsDBNull(RigaImportiEmol("AltriCompensi02")) Then
                    ImportoMensile = ImportoMensile + RigaImportiEmol("AltriCompensi02")
                End If
                If Not IsDBNull(RigaImportiEmol("IIS")) Then
                    ImpadPersMese = ImpadPersMese + RigaImportiEmol("IIS")
                End If
                RigaImpMensile.Item("stipendioBase") = Convert.ToSingle(ImportoMensile) * Differenza 'view tab emol
                RigaImpMensile.Item("stipendio") = Convert.ToSingle(ImportoMensile) * Differenza 'view tab emol
                RigaImpMensile.Item("Contingenza") = Convert.ToSingle(ImpadPersMese) * Differenza 'view tab emol
                If Not IsDBNull(RigaImportiEmol("CompensiAccessori")) Then ImpSAggMen = ImpSAggMen + RigaImportiEmol("CompensiAccessori")
                ' Month 13 from 1996 carries no accessory compensation.
                If mese = 13 And DataFineMese > #12/31/1995# Then
                    RigaImpMensile.Item("Aggiuntivi") = 0
                Else
                    RigaImpMensile.Item("Aggiuntivi") = Convert.ToSingle(ImpSAggMen) * Differenza 'view tab emol
                End If
                VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Rows.Add(RigaImpMensile)
                ' Same 13-month counter as the other routines, with month 13 dated 1 December.
                mese = mese + 1
                If mese = 13 Then
                    DataFineMese = DateSerial(AnnoEmol, 12, 1)
                ElseIf mese > 13 Then
                    mese = 1
                    AnnoEmol = AnnoEmol + 1
                    DataFineMese = DateSerial(AnnoEmol, mese, 1)
                Else
                    DataFineMese = DateSerial(AnnoEmol, mese, 1)
                End If
            Loop While DataFineMese < DataMensile

            If Not DataMensile < DataFineCalcolo Then Exit Do
            DiffMesiNumeri = DiffMesiNumeri + 1
        Loop While DiffMesiNumeri < ViewEmol.Count
        ' If the records already reach the pension date nothing else is added. Otherwise the last
        ' record is repeated.
        If Not DataFineCalcolo < DatiAnagrafe.DataPensione Then Return True
        Dim RigheEmol As DataRowView
        RigheEmol = ViewEmol(posMeseFine)
        ' Continues from the month after the last record.
        mese = MeseEmol + 1
        AnnoEmol = AnnoFine

        Dim ImportoMensile00, AdPersMese00, AggiuntiviMessa00 As Decimal
        ImportoMensile00 = 0
        AdPersMese00 = 0
        AggiuntiviMessa00 = 0
        If Not IsDBNull(RigheEmol("stipendio")) Then ImportoMensile00 = ImportoMensile00 + RigheEmol("stipendio")
        If Not IsDBNull(RigheEmol("AltriCompensi01")) Then ImportoMensile00 = ImportoMensile00 + RigheEmol("AltriCompensi01")
        If Not IsDBNull(RigheEmol("AltriCompensi02")) Then ImportoMensile00 = ImportoMensile00 + RigheEmol("AltriCompensi02")
        If Not IsDBNull(RigheEmol("IIS")) Then AdPersMese00 = AdPersMese00 + RigheEmol("IIS")
        If Not IsDBNull(RigheEmol("CompensiAccessori")) Then AggiuntiviMessa00 = AggiuntiviMessa00 + RigheEmol("CompensiAccessori")

        Dim NuovaDataMensile As DateTime
        ' Example: last record Oct 2023 and pension on 1 Mar 2024 give months 11, 12, 13 of 2023
        ' and 1, 2, 3 of 2024. The pension month is included, and the 1936 divisor does not apply
        ' here.
        Do
            Dim RigaImpMensile As DataRow
            RigaImpMensile = VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.NewRow
            RigaImpMensile.Item("CodiceDipende") = VbAvvioPensione.CodiceDipende
            RigaImpMensile.Item("Anno") = AnnoEmol
            RigaImpMensile.Item("Mese") = mese
            Differenza = 1.0
            RigaImpMensile.Item("StipendioBase") = Convert.ToSingle(ImportoMensile00) * Differenza 'view tab emol
            RigaImpMensile.Item("stipendio") = Convert.ToSingle(ImportoMensile00) * Differenza 'view tab emol
            RigaImpMensile.Item("Contingenza") = Convert.ToSingle(AdPersMese00) * Differenza 'view tab emol
            If mese = 13 Then
                RigaImpMensile.Item("Aggiuntivi") = 0
            Else
                RigaImpMensile.Item("Aggiuntivi") = Convert.ToSingle(AggiuntiviMessa00) * Differenza 'view tab emol
            End If
            VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Rows.Add(RigaImpMensile)

            mese = mese + 1
            If mese = 13 Then
                NuovaDataMensile = DateSerial(AnnoEmol, 12, 1)
            ElseIf mese > 13 Then
                mese = 1
                AnnoEmol = AnnoEmol + 1
                NuovaDataMensile = DateSerial(AnnoEmol, mese, 1)
            Else
                NuovaDataMensile = DateSerial(AnnoEmol, mese, 1)
            End If
        Loop While NuovaDataMensile <= DatiAnagrafe.DataPensione
        Return True

GestisciErrore:
        ' Error 1 resumes silently. Other errors are shown and execution resumes at the next
        ' statement.
        Select Case Err.Number
            Case 1
                Resume Next
        End Select
        ShowError()
        Resume Next

    End Function

    ''' <summary>
    ''' Computes the TFR. Every monthly salary row gets a StipendiMensiliTFR row with its accrual
    ''' and deduction. The net accruals are then summed year by year from the TFR start to cessation
    ''' and compounded with TassoInteresse in CalcoloTFR, and the totals go into TFR row 0.
    ''' StipendiMensiliTFR is appended to, not cleared. With no matching months in a year, Compute
    ''' returns DBNull and the conversion raises to the caller, since this method has no handler.
    ''' </summary>
    Friend Function CalcolaIlTfr() As Boolean
        'gestisce il calcolo del TFR
        '******************************
        VbAvvioPensione.DsResoconti.TFR.Clear()

        Dim TipoCalcoloTFS_TFR As Integer
        Dim CodiceDipendente As String
        Dim Arrotondamento As Single = 1936.27
        Dim DataInizioTFR As Date
        Dim tasso As Single
        Dim DataCessazioneLav, DataImmissioneEcon As DateTime
        TipoCalcoloTFS_TFR = DatiAnagrafe.TipoCalcoloTFS_TFR
        CodiceDipendente = DatiAnagrafe.CodiceDipende
        DataInizioTFR = DatiAnagrafe.DataInizioTFR

        '******************************
        'Rileva la data di cessazione
        '********************************
        DataCessazioneLav = DatiAnagrafe.DataCessazioneLavoro
        DataImmissioneEcon = DatiAnagrafe.DataImmissioneEconomica

        ' Type 0 with an economic hire after the TFR start leaves the cleared TFR table empty and
        ' reports success.
        If TipoCalcoloTFS_TFR = 0 And DataImmissioneEcon > DataInizioTFR Then Return True
        '**********************************
        'Dati immessi errati
        '**********************************
        If VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Rows.Count = 0 Then
            Dim bar As String
            bar = "ERRORE:  mancano stipendi mensili calcolo TFR non effettuato"
            MsgBar(bar, 0)
            Return False
        ElseIf Not DataInizioTFR < DataCessazioneLav Then
            Dim bar As String
            bar = "ERRORE:  Date errate, calcolo TFR non effettuato"
            MsgBar(bar, 0)
            Return False
        ElseIf DataImmissioneEcon > DataInizioTFR Then
            Dim bar As String
            bar = "ERRORE:  Date errate, calcolo TFR non effettuato"
            MsgBar(bar, 0)
            Return False
        ElseIf DataInizioTFR.Year < 1970 Then
            Dim bar As String
            bar = "ERRORE:  Date errate, calcolo TFR non effettuato"
            MsgBar(bar, 0)
            Return False
        End If
        '******************************
        'aggiorna la struttura dati per il pensionamento
        '******************************
        Dim RigaNew As DataRow
        RigaNew = VbAvvioPensione.DsResoconti.TFR.NewRow
        ' This empty row lets the totals at the end be written through Rows(0).
        VbAvvioPensione.DsResoconti.TFR.Rows.Add(RigaNew)

        'Calcola lo stipendio sul quale calcolare le aliquote TFR
        Dim AliquotaTFR As Integer = 100 ' Posizione Aliquota.
        ' Module-level rates at 100, which with the ×7.41/10000 factor give 7.41%.
        ' CalcolaStipendiMensiliperTFR reads the same fields.
        AliquotaStipendioTFR = 100
        AliquotaIISTFR = 100
        '*****************
        'Leggere il prodotto stipendio per l'aliquota contributiva TFR sommato al prodotto
        'dell'Ias per l'aliquota contributiva IIS
        '********************
        Dim Stipendio, Contingenza, Totale, IIS As Decimal
        Dim TfrAccantonato02 As Decimal
        ' Every monthly row is processed, including months before the TFR start. The yearly
        ' filters below take only the TFR period.
        For Each RigaIM As Object In VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Rows
            Stipendio = RigaIM("Stipendio")
            Contingenza = RigaIM("Contingenza")
            ' IIS here holds the Aggiuntivi column.
            IIS = RigaIM("Aggiuntivi")
            Totale = Stipendio + IIS + Contingenza
            Dim Totale02 As Decimal
            Totale02 = Stipendio + IIS
            Dim TfrAccantonato As Decimal
            Dim TfrAccDecurt As Decimal
            Dim TfrAccDeCont As Decimal
            Dim TfrAccDeTot As Decimal
            Dim TfrSomma As Decimal

            ' Example: stipendio 2000, aggiuntivi 100 and contingenza 500 give 2100×7.41% = 155.61
            ' plus 37.05 = 192.66 gross.
            TfrAccantonato = Totale02 * AliquotaStipendioTFR * 7.41 / 10000
            TfrAccantonato02 = Contingenza * AliquotaIISTFR * 7.41 / 10000

            TfrAccDecurt = TfrAccantonato + TfrAccantonato02
            TfrSomma = TfrAccantonato + TfrAccantonato02
            TfrAccDeCont = 0
            TfrAccDeTot = Totale - TfrAccDeCont
            Dim RivalsaTFR As Decimal
            Dim TFRNetto As Decimal
            ' The deduction is 0.5% of the full monthly total. In the example, 2600 gives 13, for
            ' a net 179.66.
            RivalsaTFR = TfrAccDeTot * 0.5 / 100
            TFRNetto = TfrAccDecurt - RivalsaTFR
            Dim NewRig As DataRow
            NewRig = VbAvvioPensione.DsCalcoli.StipendiMensiliTFR.NewRow
            NewRig.Item("Anno") = RigaIM("Anno")
            NewRig.Item("Mese") = RigaIM("Mese")
            NewRig.Item("Stipendio") = Totale02
            NewRig.Item("Contingenza") = Contingenza
            NewRig.Item("Totale") = Totale
            NewRig.Item("ContingeDetratta") = TfrAccDeCont
            NewRig.Item("StipendioNetto") = TfrAccDeTot

            NewRig.Item("TfrBase") = TfrAccDecurt
            NewRig.Item("AliquotaIIS") = AliquotaIISTFR
            NewRig.Item("AliquotaStipendio") = AliquotaStipendioTFR
            NewRig.Item("Rivalsa") = RivalsaTFR
            NewRig.Item("TfrNetto") = TFRNetto
            VbAvvioPensione.DsCalcoli.StipendiMensiliTFR.Rows.Add(NewRig)
        Next
        Dim ImpBuonCorrente As Decimal = 0
        Dim ImpBuon As Decimal = 0

        Try
            ' With no TFS row, or no usable value, the handler adds an empty TFS row and the
            ' opening amount stays 0.
            ImpBuonCorrente = VbAvvioPensione.DsResoconti.TFS.Rows(0).Item("BuonuscitaLorda")
        Catch ex As Exception
            Dim RigaTFS As DataRow
            RigaTFS = VbAvvioPensione.DsResoconti.TFS.NewRow
            VbAvvioPensione.DsResoconti.TFS.Rows.Add(RigaTFS)
            Dim bar As String
            bar = "Importo Buonuscita non presente"
            MsgBar(bar, 0)
        End Try


        ' Opening balance: 0 for type 0, the gross severance for type 1, and 0 for any other type.
        If TipoCalcoloTFS_TFR = 0 Then
            ImpBuon = 0
        ElseIf TipoCalcoloTFS_TFR = 1 Then
            ImpBuon = ImpBuonCorrente
        End If

        DataInizioTFR = DatiAnagrafe.DataInizioTFR
        Dim QuotaTfrDefinitiva, QuotaInteresseTotale As Decimal
        Dim TfrPrecedente As Decimal = ImpBuon
        'Gestisce il ciclo a partire dall'anno di inizio TFR
        For Anno As Integer = DataInizioTFR.Year To DataCessazioneLav.Year
            Dim DataInizioPeriodo, DataFinePeriodo As DateTime
            DataInizioPeriodo = DateSerial(Anno, 1, 1)
            DataFinePeriodo = DateSerial(Anno, 12, 31)
            Dim CriterioRicerca As String = "Anno = " & Anno & ""
            ' The first year starts at the TFR start month, and the last year stops at the
            ' cessation month. When both fall in the same year, the first branch takes both.
            If Anno = DataInizioTFR.Year Then
                DataInizioPeriodo = DataInizioTFR
                CriterioRicerca = "Anno = " & Anno & " and mese >= " & DataInizioPeriodo.Month & ""
                If Anno = DataCessazioneLav.Year Then
                    DataFinePeriodo = DataCessazioneLav
                    CriterioRicerca = CriterioRicerca & "  and Mese <= " & DataFinePeriodo.Month & ""
                End If
            Else
                If Anno = DataCessazioneLav.Year Then
                    DataFinePeriodo = DataCessazioneLav
                    CriterioRicerca = "Anno = " & Anno & "  and Mese <= " & DataFinePeriodo.Month & ""
                Else
                    If Anno > DataCessazioneLav.Year Then
                        Exit For
                    End If
                End If
            End If
            tasso = TassoInteresse(DataInizioPeriodo, DataFinePeriodo)
            ' StipendioNetto here is the full monthly total, and TFRNetto is the net accrual
            ' written above.
            Dim CompensiAnno As Decimal = VbAvvioPensione.DsCalcoli.StipendiMensiliTFR.Compute("Sum(StipendioNetto)", CriterioRicerca)
            Dim QuotaAnno As Decimal
            QuotaAnno = VbAvvioPensione.DsCalcoli.StipendiMensiliTFR.Compute("Sum(TFRNetto)", CriterioRicerca)
            ' Interest is earned on the balance carried from the year before. Example: 10000 at
            ' 2.5 gives 250, and with a yearly quota of 2000 the new balance is 12250.
            Dim Interesse As Decimal = TfrPrecedente * tasso / 100.0F

            Dim TfrSomma As Decimal
            TfrSomma = QuotaAnno + Interesse + TfrPrecedente
            Dim Interesse02 As Decimal = TfrPrecedente * tasso / 100.0F
            Dim rigTFRRicp As DataRow
            rigTFRRicp = VbAvvioPensione.DsResoconti.CalcoloTFR.NewRow
            rigTFRRicp.Item("CodiceDipende") = CodiceDipendente
            rigTFRRicp.Item("Anno") = Anno
            rigTFRRicp.Item("CompensiAnno") = CompensiAnno
            rigTFRRicp.Item("TfrPrecedente") = TfrPrecedente
            rigTFRRicp.Item("Tasso") = tasso
            'Moltiplicare l`accantonato precedente per il tasso
            rigTFRRicp.Item("Interesse") = Interesse02
            rigTFRRicp.Item("QuotaAnno") = QuotaAnno

            rigTFRRicp.Item("TFRAnno") = Interesse + QuotaAnno
            rigTFRRicp.Item("TfrSomma") = TfrSomma
            VbAvvioPensione.DsResoconti.CalcoloTFR.Rows.Add(rigTFRRicp)
            ' Each year's closing balance opens the next year.
            TfrPrecedente = TfrSomma
        Next
        'Fai le somme
        '**************************

        QuotaTfrDefinitiva = VbAvvioPensione.DsResoconti.CalcoloTFR.Compute("Sum(QuotaAnno)", "")
        ' TfrLordo sums only the yearly quotas and interest. The opening balance enters only
        ' through the interest it earns.
        QuotaInteresseTotale = VbAvvioPensione.DsResoconti.CalcoloTFR.Compute("Sum(Interesse)", "")
        VbAvvioPensione.DsResoconti.TFR.Rows(0).Item("QuotaInteresseTotale") = QuotaInteresseTotale
        VbAvvioPensione.DsResoconti.TFR.Rows(0).Item("QuotaAnnoTotale") = QuotaTfrDefinitiva

        VbAvvioPensione.DsResoconti.TFR.Rows(0).Item("TfrLordo") = QuotaTfrDefinitiva + QuotaInteresseTotale

        Return True

    End Function


    ''' <summary>
    ''' Calcola lo stipendio corrente effettuando la cls visuale stipendio mensile
    ''' </summary>
    ''' <returns>True/False</returns>
    Friend Function CalcolaStipendio() As Boolean
        'la vista dati deve essere calcolata e si deve stipendio mensile
        CAV_StipendioMensile = Nothing
        ' A new object replaces the module-level one on every call, so no earlier month's state is
        ' kept.
        CAV_StipendioMensile = New ClsStipendioMensile
        Dim DataStip As DateTime = DatiAnagrafe.DataCalcoloStipendio
        Dim Filtro As String
        Filtro = "DataCorrente = #" & DataStip.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        Dim RigheRiepStip, RigheCar As DataRow()
        ' Reads the summary from DsRiepilogoStipendi, a different dataset from the DsCalcoli table
        ' built in this module.
        RigheRiepStip = VbAvvioPensione.DsRiepilogoStipendi.RiepilogoImportiStipendi.Select(Filtro)

        ' Without a summary row on the calculation date the method stops before touching
        ' StipendioMese.
        If Not RigheRiepStip.Length > 0 Then Return False
        Dim NewRiga As DataRow
        NewRiga = VbAvvioPensione.DsCalcoli.StipendioMese.NewRow
        CAV_StipendioMensile.RigaStipendio = RigheRiepStip(0)
        CAV_StipendioMensile.RigaStip = NewRiga

        RigheCar = VbAvvioPensione.DsCarriera.DatiCarriera.Select(Filtro)
        ' A career row on the same date is also required.
        If Not RigheCar.Length > 0 Then Return False
        CAV_StipendioMensile.RigaCarriera = RigheCar(0)

        'Ricalcola lo stipendio di gestione visuale
        CAV_StipendioMensile.Ricalcola_StipendioMensile()
        ' The row is added before the result is checked, so a failed computation still leaves it
        ' in StipendioMese.
        VbAvvioPensione.DsCalcoli.StipendioMese.Rows.Add(NewRiga)
        If Not CAV_StipendioMensile.CalcoloEffettuato Then Return False
        Return True
    End Function
    ''' <summary>
    ''' Forecasts pension and severance over successive pension years. It saves the current
    ''' calculation and pension month and year, then rebuilds career, summary and monthly salaries
    ''' once with the pension moved to AnnoFinale. For each pension year from the current one it
    ''' runs the full calculation and adds a row to TabellaPrev. It stops after AnnoFinale, at
    ''' _AnniPensMax service years or beyond age _EtaFin, and then restores the saved state.
    ''' </summary>
    Friend Sub CalcolaPrevisione_Riepilogo(ByRef TabellaPrev As DataTable,
                                       ByRef AnnoIniziale As Integer, ByRef AnnoFinale As Integer,
                                       ByRef _EtaFin As Integer, ByRef _AnniPensMax As Integer,
                                       ByVal _TuttoContributivo As Boolean)
        '
        'calcola le pensioni per gli anni di previsione
        'e aggiunge una riga per ogni anno alla data table
        '
        Dim PensioneRiga As DataRow
        Dim Mese, AnnoCalcolo, MeseSott As Integer
        Dim NumDateDaTrattare, AnnoPens As Integer
        On Error GoTo GestisciErrore
        Dim bar As String
        bar = "Non si può andare - Calcolo fatto per anzianità"
        Dim bar01 As String
        bar01 = "Anni utili alla pensione inferiori al minimo"
        '***************
        'Salva lo stato corrente
        '***************
        AnnoCalcolo = DatiAnagrafe.AnnoCalcoloStipendio
        Mese = DatiAnagrafe.MeseCalcoloStipendio
        MeseSott = DatiAnagrafe.MesePensione(True)
        AnnoPens = DatiAnagrafe.AnnoPensione(True)
        NumDateDaTrattare = AnnoFinale - AnnoPens
        ' The progress bar needs at least two steps. Example: pension year 2025 and final year
        ' 2030 give 5.
        If Not NumDateDaTrattare > 1 Then NumDateDaTrattare = 2
        'Determino il numero delle date
        MdiFrmBase.ProgressCalcola.Minimum = 1
        MdiFrmBase.ProgressCalcola.Maximum = NumDateDaTrattare
        MdiFrmBase.ProgressCalcola.Value = 1
        Dim coer As Integer = AnnoPens
        Dim annoi As Integer = AnnoFinale - 1

        '*****************
        'qui deve ricalcolare gli importi
        '****************

        DatiAnagrafe.MeseCalcoloStipendio = 8
        DatiAnagrafe.MesePensione(True) = 9
        DatiAnagrafe.AnnoCalcoloStipendio = DatiAnagrafe.AnnoPensione(True)
        DatiAnagrafe.AnnoPensione(True) = AnnoFinale
        DatiAnagrafe.AnnoCalcoloStipendio = DatiAnagrafe.AnnoPensione(True)
        ' Career, then summary, then monthly salaries: the monthly routines append, hence the
        ' clear before them.
        Call AggiornaCarriera()
        Call CalcolaRiepilogoStipendi()
        VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Clear()
        If DatiAnagrafe.FlagUsaEmolumenti Then
            Call CalcolaStipendiMensiliDaEmolumenti()
        Else
            Call CalcolaStipendiMensili()
        End If
        ' The pension year goes back to its saved value, so the first forecast row is the current
        ' pension year.
        DatiAnagrafe.AnnoPensione(True) = coer
        DatiAnagrafe.AnnoCalcoloStipendio = DatiAnagrafe.AnnoPensione(True)

        Do 'Ciclo per le date di calcolo
            '***************
            'Ciclo effettivo di calcolo dallo stipendio al calcolo, termina la data dei pensionamenti
            '**************
            MdiFrmBase.ProgressCalcola.Value = MdiFrmBase.ProgressCalcola.Value + 1
            ' Each pass reads its results from row 0 of the Pensione, StipendioMese and TFS_TFR
            ' tables and from the CAV_ objects, which this call fills.
            Call MdiFrmBase.CalcolaStipPensTFR()
            Dim ImpPens As Decimal

            ImpPens = VbAvvioPensione.DsPensione.Tables("Pensione").Rows(0).Item("ImpPensioneNetta")
            PensioneRiga = TabellaPrev.NewRow
            PensioneRiga.Item("CodiceDipende") = DatiAnagrafe.CodiceDipende
            PensioneRiga.Item("Eta") = CAV_DatiCalcolati.EtaAnniPensione
            PensioneRiga.Item("Mesi") = CAV_DatiCalcolati.EtaMesiPensione
            PensioneRiga.Item("AnnoStipendio") = DatiAnagrafe.AnnoCalcoloStipendio
            PensioneRiga.Item("ImpStipendio") = VbAvvioPensione.DsCalcoli.Tables("StipendioMese").Rows(0).Item("StipendioNetto")
            PensioneRiga.Item("AnnoPensione") = DatiAnagrafe.AnnoPensione(True)
            PensioneRiga.Item("AnniPensione") = CAV_DatiCalcolati.AnniPensione
            PensioneRiga.Item("MesiPensione") = CAV_DatiCalcolati.MesiPensione
            ' Stored as text formatted with two decimals in the current culture.
            PensioneRiga.Item("ImpPensione") = CAV_CalcoloPensione.ImpPensioneNettaMensile.ToString("N2")
            PensioneRiga.Item("AnniTFS_TFR") = VbAvvioPensione.DsResoconti.Tables("TFS_TFR").Rows(0).Item("AnniTFS_TFR")
            PensioneRiga.Item("ImpBuonuscita") = VbAvvioPensione.DsResoconti.Tables("TFS_TFR").Rows(0).Item("ImportoTotaleTFS_TFR_Netto")
            TabellaPrev.Rows.Add(PensioneRiga)
            TabellaPrev.AcceptChanges()
            'un anno in più
            DatiAnagrafe.AnnoCalcoloStipendio = DatiAnagrafe.AnnoCalcoloStipendio + 1
            ' Salary year and pension year move together by one year per forecast row.
            DatiAnagrafe.AnnoPensione(True) = DatiAnagrafe.AnnoPensione(True) + 1
            If DatiAnagrafe.AnnoPensione(True) > AnnoFinale Then Exit Do

            ' Also stops once the service years at the pension date reach the given maximum, or
            ' the age passes the limit.
            If DatiAnagrafe.C_Pensione_CalcoliDatiUtili.AnniPensione_DataPensione >= _AnniPensMax Then
                Exit Do
            End If

            If DatiAnagrafe.EtaAnniDataPensione > _EtaFin Then Exit Do
        Loop
        'ripristina lo stato iniziale
        DatiAnagrafe.AnnoCalcoloStipendio = AnnoCalcolo
        DatiAnagrafe.MeseCalcoloStipendio = Mese
        DatiAnagrafe.AnnoPensione(True) = AnnoPens
        DatiAnagrafe.MesePensione(True) = MeseSott
        ' Only the career is rebuilt after restoring. The summary and monthly tables keep the
        ' forecast's values.
        Call AggiornaCarriera()
        MsgBar("", 1)
        FrmPrevisioni.CmdStampa.Enabled = True
        Exit Sub

GestisciErrore:
        ' Errors 5 and 13 show the message and resume. Error 3021 increments annoi and resumes
        ' only when annoi becomes 1. In every other case the Sub puts back the saved state and
        ' ends.
        Select Case Err.Number
            Case 5, 13
                Call ShowError()
                Resume Next
            Case 3021
                annoi = annoi + 1
                If annoi = 1 Then
                    Call ShowError()
                    Resume Next
                End If
            Case Else
                Call ShowError()
        End Select
        ' Same restore as the normal exit, reached for any error not resumed above.
        DatiAnagrafe.AnnoCalcoloStipendio = AnnoCalcolo
        DatiAnagrafe.MeseCalcoloStipendio = Mese
        DatiAnagrafe.AnnoPensione(True) = AnnoPens
        DatiAnagrafe.MesePensione(True) = MeseSott
        Call AggiornaCarriera()

    End Sub


End Module
