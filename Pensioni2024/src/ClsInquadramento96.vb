'IMPORTANTE: Le seguenti classi hanno valori impostati a ValoreErrato se non ancora calcolati:
'Classe95, AnniNellaClasse, AnniMancanti, OreAggiornamento, AdPersonaAnnuale, ecc.
Public Class ClsInquadramento96
    '=INPUT dell'utente basandosi su inps.it, oppure = VALORI CALCOLATI
    Friend CalcoloEffettuato As Boolean
    ''' <summary>
    ''' FlagAnno2013 and the other fields from here down keep their values between runs; only the
    ''' outputs reset by AzzeraValoriCalcolati go back to their markers at the start of each
    ''' calculation.
    ''' </summary>
    Friend FlagAnno2013 As Boolean = False
    Friend TabellaMansione As DataTable
    ''' <summary>
    ''' DataErrata is the date that stands for "not calculated". AzzeraValoriCalcolati resets
    ''' DataCorrente and DataProssimoCambio to it, so callers compare against it instead of checking
    ''' for Nothing.
    ''' </summary>
    Friend DataErrata As Date = DateSerial(1900, 1, 1)
    ''' <summary>
    ''' The text is built once, when the object is created, using the current culture's short date
    ''' format, and it is not refreshed afterwards.
    ''' </summary>
    Friend DataErrata_S As String = DataErrata.ToShortDateString
    ''' <summary>
    ''' ValoreErrato (-2000) is the marker for "not calculated". Field initialisers run in
    ''' declaration order, so it must stay above every field that is initialised from it; if it were
    ''' moved below them, they would start at 0 instead of -2000.
    ''' </summary>
    Friend ValoreErrato As Integer = -2000
    Private _DatoErrore As String = "Calcolo Inquadramento Iniziale: "
    ''' <summary>
    ''' DatoErrore is overwritten by the input checks in CalcolaInquadramento96 with a message
    ''' saying why the calculation stopped. A successful run does not clear it.
    ''' </summary>
    Friend DatoErrore As String = "Errore nell'nquadrmanto 96"
    ''' <summary>
    ''' The mansion code starts at the marker, so a calculation run before CodiceMansione is set
    ''' stops with the "Manca la scelta della mansione" message.
    ''' </summary>
    Private _CodiceMansione As Integer = ValoreErrato
    ''' <summary>
    ''' The service inputs default to 0, and 0 counts as a valid value, because the calculation only
    ''' skips an input when it is negative.
    ''' </summary>
    Private _MesiEconomici As Integer = 0
    Private _AnniEconomici As Integer = 0
    Private _MesiGiuridici As Integer = 0
    Private _AnniGiuridici As Integer = 0
    Private _AnniFunzione As Integer = 0
    Private _MesiFunzione As Integer = 0
    ''' <summary>
    ''' CodiceMansione95 is a string copy of the mansion code. It is written only when the
    ''' calculation passes its input checks.
    ''' </summary>
    Friend CodiceMansione95 As String = ""
    '=DATA CALCOLO del 1.1.1996
    Friend DataCorrente As Date = DataErrata
    '=MESI/ANNI MATURATI AL 31.12.1995
    Friend AnniGiuridEcon As Integer = ValoreErrato
    ''' <summary>
    ''' The month counterparts hold the remainder after the whole years are taken out, so each value
    ''' is always in the range 0 to 11 once a calculation has passed its checks.
    ''' </summary>
    Friend MesiGiuridEcon As Integer = ValoreErrato
    Friend AnniSoloEcon As Integer = ValoreErrato
    Friend MesiSoloEcon As Integer = ValoreErrato
    Friend AnniComplessivi As Integer = ValoreErrato
    Friend MesiComplessivi As Integer = ValoreErrato
    '=DATI AL 31.12.1995
    Friend Classe95 As String = ""
    Friend Anni95 As Integer = ValoreErrato
    Friend Scatti95 As Integer = ValoreErrato
    '=DATI AL 01.01.1996
    Friend Classe96 As String = ""
    Friend NomeClasse96Assegnata As String = ""
    Friend AnnoClasse96Assegnata As Integer = ValoreErrato
    Friend AnniNellaClasse As Integer = ValoreErrato
    Friend AnniMancanti As Integer = ValoreErrato
    Friend OreAggiornamento As Integer = ValoreErrato
    Friend ClasseSuccessiva As String = ""
    Friend NomeClasseSuccessivaAssegnata As String = ""
    Friend AnnoClasseSuccessivaAssegnata As Integer = ValoreErrato
    '=DATA PROSSIMO CAMBIO
    Friend DataProssimoCambio As Date = DataErrata
    '=STIPENDI 31.12.1995
    Friend Stip95 As Decimal = ValoreErrato
    Friend Funz95 As Decimal = ValoreErrato
    Friend Aumenti95 As Decimal = ValoreErrato
    Friend StipTot95 As Decimal = ValoreErrato
    '=STIPENDI 01-01-1996
    Friend Stip96 As Decimal = ValoreErrato
    Friend StipTot96 As Decimal = ValoreErrato
    '=RATEI E AD PERSONAM
    Friend AdPersonaAnnuale As Decimal = ValoreErrato
    Friend Incremento96 As Decimal = ValoreErrato
    Friend MesiMaturati96 As Integer = ValoreErrato
    Friend MesiComplessivi96 As Integer = ValoreErrato
    Friend Rateo96Annuale As Decimal = ValoreErrato
    Friend Incremento97 As Decimal = ValoreErrato
    Friend MesiMaturati97 As Integer = ValoreErrato
    Friend MesiComplessivi97 As Integer = ValoreErrato
    Friend Rateo97Annuale As Decimal = ValoreErrato

    Friend ImportoAdPersona9601 As Decimal = ValoreErrato
    Friend ImportoAdPersona97 As Decimal = ValoreErrato
    ''' <summary>
    ''' Unlike the two rateo properties below, this one does not test for the marker. Before
    ''' AdPersonaAnnuale is computed it returns -2000/12, about -166.67.
    ''' </summary>
    Friend ReadOnly Property AdpersonaMensile As Decimal
        Get
            'Determina l'ad personam mensile
            Return AdPersonaAnnuale / 12D
        End Get
    End Property
    ''' <summary>
    ''' A negative annual rateo means it was never assigned, so the marker is passed through
    ''' unchanged instead of being divided by 12. For example, an annual rateo of 180000 gives 15000
    ''' per month.
    ''' </summary>
    Friend ReadOnly Property Rateo96Mensile As Decimal
        Get
            'Determina il rateo mensile annuo
            If Rateo96Annuale < 0 Then
                Rateo96Mensile = ValoreErrato
            Else
                Rateo96Mensile = Rateo96Annuale / 12D
            End If
        End Get
    End Property
    ''' <summary>
    ''' This works the same way as Rateo96Mensile, but reads the 1997 annual rateo.
    ''' </summary>
    Friend ReadOnly Property Rateo97Mensile As Decimal
        Get
            'Determina il rateo mensile annuo
            If Rateo97Annuale < 0 Then
                Rateo97Mensile = ValoreErrato
            Else
                Rateo97Mensile = Rateo97Annuale / 12D
            End If
        End Get
    End Property
    '====INFO RACCOLTE========================================SET E GET ==========================================
    '====INFO RACCOLTE==================================SET E GET ==========================================
    '====INFO RACCOLTE==========================SET E GET ==========================================

    Friend Property MesiEconomici(Optional ByVal EffettuaRicalcolo As Boolean = False) As Integer
        Set(ByVal iMesi As Integer)
            _MesiEconomici = iMesi
            ' Passing True as the argument, as in MesiEconomici(True) = 4, reruns the whole
            ' calculation straight away and discards its Boolean result. When several inputs are
            ' set in a row, pass True only on the last one; otherwise the earlier runs see
            ' incomplete data and may fail or show messages.
            If EffettuaRicalcolo Then CalcolaInquadramento96()
        End Set
        Get
            Return _MesiEconomici
        End Get
    End Property

    Friend Property AnniEconomici(Optional ByVal EffettuaRicalcolo As Boolean = False) As Integer
        Set(ByVal iAnni As Integer)
            _AnniEconomici = iAnni
            ' Economic years are added into both totals: the overall service months and the months
            ' counted as economic service only.
            If EffettuaRicalcolo Then CalcolaInquadramento96()
        End Set
        Get
            Return _AnniEconomici
        End Get
    End Property
    Friend Property MesiGiuridici(Optional ByVal EffettuaRicalcolo As Boolean = False) As Integer
        Set(ByVal iMesi As Integer)
            _MesiGiuridici = iMesi
            ' Juridical months count only towards the overall total, not towards the economic-only
            ' total.
            If EffettuaRicalcolo Then CalcolaInquadramento96()
        End Set
        Get
            Return _MesiGiuridici
        End Get
    End Property

    Friend Property AnniGiuridici(Optional ByVal EffettuaRicalcolo As Boolean = False) As Integer
        Set(ByVal iAnni As Integer)
            _AnniGiuridici = iAnni
            If EffettuaRicalcolo Then CalcolaInquadramento96()
        End Set
        Get
            Return _AnniGiuridici
        End Get
    End Property
    Friend Property MesiFunzione(Optional ByVal EffettuaRicalcolo As Boolean = False) As Integer
        Set(ByVal iMesi As Integer)
            _MesiFunzione = iMesi
            ' MesiFunzione and AnniFunzione feed only the month total for the superior function.
            ' When that total is 0 or less, the overall service total is used in its place.
            If EffettuaRicalcolo Then CalcolaInquadramento96()
        End Set
        Get
            Return _MesiFunzione
        End Get
    End Property

    Friend Property AnniFunzione(Optional ByVal EffettuaRicalcolo As Boolean = False) As Integer
        Set(ByVal iAnni As Integer)
            _AnniFunzione = iAnni
            If EffettuaRicalcolo Then CalcolaInquadramento96()
        End Set
        Get
            Return _AnniFunzione
        End Get
    End Property
    Friend Property CodiceMansione(Optional ByVal EffettuaRicalcolo As Boolean = False) As Integer
        Set(ByVal iCodice As Integer)
            _CodiceMansione = iCodice
            ' A code from 10 to 13 is rejected by the calculation, and a negative code produces
            ' the missing-mansion message.
            If EffettuaRicalcolo Then CalcolaInquadramento96()
        End Set
        Get
            Return _CodiceMansione
        End Get
    End Property
    ''' <summary>
    ''' The calculation runs in a fixed order. It validates and sums the inputs, places the person
    ''' on the 31.12.1995 salary scale, then reclassifies them on 1.1.1996 and computes the ad
    ''' personam amount. When a step change is still far enough away, it splits the increase from
    ''' the next two change points into rateo amounts for 1996 and 1997. It returns True on success
    ''' and False on any rejected input.
    ''' </summary>
    Friend Function CalcolaInquadramento96() As Boolean
        CalcoloEffettuato = False
        ' Clearing first means that any early Return leaves every output at its marker, never at
        ' values left over from an earlier run.
        AzzeraValoriCalcolati()
        '==============CONVERSIONE DATI===============CONVERSIONE DATI==============================
        '==============CONVERSIONE DATI===============CONVERSIONE DATI==============================
        '==============CONVERSIONE DATI===============CONVERSIONE DATI==============================
        Dim Mansione As Integer = _CodiceMansione
        Dim MansioneStipendio95 As Integer = Mansione
        Dim Mesi As Single = ValoreErrato
        Dim Anni As Single = ValoreErrato
        Dim MesiComplessivi As Integer = ValoreErrato
        Dim MesiComplessivi95 As Integer = ValoreErrato
        'Controllo dati di inizio operazioni
        If _MesiEconomici >= 0 Then
            ' Mesi and Anni start at the -2000 marker. A negative economic input leaves the marker
            ' in place, and the juridical value is then added to it.
            Mesi = _MesiEconomici
        End If
        If _MesiGiuridici >= 0 Then
            Mesi = Mesi + _MesiGiuridici
        End If
        If _AnniEconomici >= 0 Then
            Anni = _AnniEconomici
        End If
        If _AnniGiuridici >= 0 Then
            Anni = Anni + _AnniGiuridici
        End If
        If Anni >= 0 Then
            ' Worked example: 3 economic years, 4 economic months, 10 juridical years and 2
            ' juridical months give Anni 13 and Mesi 6, so the total is 13 × 12 + 6 = 162 months.
            MesiComplessivi = CInt(Anni * 12)
        End If
        If Mesi >= 0 Then
            MesiComplessivi = CInt(MesiComplessivi + Mesi)
        End If
        If _AnniEconomici >= 0 Then
            ' With the same inputs, the economic-only total is 3 × 12 + 4 = 40 months.
            MesiComplessivi95 = _AnniEconomici * 12
        End If
        If _MesiEconomici >= 0 Then
            MesiComplessivi95 = MesiComplessivi95 + _MesiEconomici
        End If
        Dim MesiComplessiviMansioneSuperiore As Integer = ValoreErrato
        If _AnniFunzione >= 0 Then
            MesiComplessiviMansioneSuperiore = _AnniFunzione * 12
        End If
        If _MesiFunzione >= 0 Then
            MesiComplessiviMansioneSuperiore = MesiComplessiviMansioneSuperiore + _MesiFunzione
        End If
        ' If no superior function time was entered (both values 0), the function is placed using
        ' the full service total of 162 months.
        If MesiComplessiviMansioneSuperiore <= 0 Then
            MesiComplessiviMansioneSuperiore = MesiComplessivi
        End If
        ' This check runs before the mansion is checked, so too little service is reported even
        ' when no mansion has been chosen.
        If MesiComplessivi < 12 Then
            DatoErrore = "Dati inseriti troppo bassi - Mesi totali inferiori a 12: n = " & MesiComplessivi.ToString
            Return False
        End If
        If Mansione < 0 Then
            DatoErrore = "Manca la scelta della mansione"
            Return False
        End If
        ' Mansion codes 10 through 13 end the run here without writing any message.
        If Mansione >= 10 AndAlso Mansione <= 13 Then
            Return False
        End If

        Select Case MesiComplessivi
            Case Is < 0
                MsgBar("L'immissione in ruolo è successiva al 01.01.1996", 1)
                Return False
            ' The check above has already rejected totals under 12, so only a total of exactly 12
            ' months reaches this branch, and it stops with the probation-year message.
            Case 1 To 12
                MsgBar("L'immissione in ruolo è inferiore ad un anno, si è nell'anno di straordinariato", 1)
                Return False
            Case Else
                Dim StipDef As Decimal
                Dim Rateo96AnnualeParz As Decimal
                Dim Rateo96AnnualeSucc As Decimal
                Dim MesiDifferenza As Integer
                Dim AnniDifferenza As Integer
                StipDef = 0
                Rateo96AnnualeParz = 0
                Rateo96AnnualeSucc = 0
                ' The juridical-only part is the overall total minus the economic total: 162 - 40
                ' = 122 months, which gives 10 years and 2 months below.
                MesiDifferenza = MesiComplessivi - MesiComplessivi95
                AnniDifferenza = 0
                CodiceMansione95 = _CodiceMansione.ToString
                'Converto ai primi di gennaio 1996
                DataCorrente = #12/31/1995#.AddDays(1)
                AnniGiuridEcon = MesiDifferenza \ 12
                MesiGiuridEcon = MesiDifferenza Mod 12
                AnniSoloEcon = MesiComplessivi95 \ 12
                MesiSoloEcon = MesiComplessivi95 Mod 12
                AnniComplessivi = MesiComplessivi \ 12
                ' Me. is needed here because a local variable with the same name hides the field.
                ' The field gets only the leftover months (162 Mod 12 = 6), while the local keeps
                ' the full 162 for everything below.
                Me.MesiComplessivi = MesiComplessivi Mod 12
                Dim GiorniGiuridici95 As Integer
                Dim GiorniEconomici95 As Integer
                Dim GiorniGiuridiciFunzione As Integer
                Dim GiorniEconomiciFunzione As Integer
                Dim ClasseStipendio96 As Integer
                Dim ClasseStipendio95 As String
                Dim DataProssimoCambio95 As Date
                Dim ScattiFunzione As Integer
                Dim AnniStipendioFunzione As Integer
                Dim AnniFunzioneEcon As Integer
                Dim MesiCambioFunzione As Integer
                Dim Opzione As Integer
                Dim AnniStipendio95 As Integer
                Dim ScattiStipendio95 As Integer
                Dim MesiCambioGiuridico As Integer
                Dim MesiCambioEconomico As Integer
                ' Months are turned into days at 30 days per month, so 162 months becomes 4860
                ' days.
                GiorniGiuridici95 = MesiComplessivi * 30
                GiorniEconomici95 = MesiComplessivi95 * 30
                GiorniGiuridiciFunzione = MesiComplessiviMansioneSuperiore * 30
                GiorniEconomiciFunzione = MesiComplessivi95 * 30
                ClasseStipendio96 = 0
                ClasseStipendio95 = ""
                DataProssimoCambio95 = DataErrata
                ' The first placement uses the superior-function days and supplies
                ' AnniStipendioFunzione and ScattiFunzione, which are used for the function
                ' amounts. Both calls are passed ClasseStipendio95, DataProssimoCambio95 and
                ' Opzione.
                CalcolaPosizStipGiorni(#12/31/1995#, GiorniGiuridiciFunzione, GiorniEconomiciFunzione, MansioneStipendio95, AnniStipendioFunzione, ClasseStipendio95, ScattiFunzione, AnniFunzioneEcon, MesiCambioFunzione, DataProssimoCambio95, Opzione)
                ' The second placement uses the plain service totals. It supplies the Classe95,
                ' Anni95 and Scatti95 values read next, and MesiCambioGiuridico and
                ' MesiCambioEconomico, which drive change points B and A further down.
                CalcolaPosizStipGiorni(#12/31/1995#, GiorniGiuridici95, GiorniEconomici95, Mansione, AnniStipendio95, ClasseStipendio95, ScattiStipendio95, MesiCambioGiuridico, MesiCambioEconomico, DataProssimoCambio95, Opzione)
                Classe95 = ClasseStipendio95
                Anni95 = AnniStipendio95
                Scatti95 = ScattiStipendio95
                '==============POSIZIONAMENTO CORRETTO AL 1996 E SUCCESSIVA DATA DI AVANZAMENTO==========
                '==============POSIZIONAMENTO CORRETTO AL 1996 E SUCCESSIVA DATA DI AVANZAMENTO==========
                '==============POSIZIONAMENTO CORRETTO AL 1996 E SUCCESSIVA DATA DI AVANZAMENTO==========
                Dim MansioneStipendio96 As Byte
                Dim MesiTotali96 As Integer
                Dim MesiMancanti96 As Integer
                Dim ClasseSuccessiva96 As Integer
                Dim AnniClasse96 As Integer
                Dim NomeClasse96 As String
                Dim GiorniComplessivi96 As Integer
                Dim GiorniNellaClasse96 As Integer
                MansioneStipendio96 = CByte(Mansione)
                MesiTotali96 = MesiComplessivi
                MesiMancanti96 = 0
                ClasseSuccessiva96 = 0
                NomeClasse96 = ""
                GiorniComplessivi96 = MesiTotali96 * 30
                GiorniNellaClasse96 = 0
                ' The reclassification is computed for 1 January 1996, with one extra day added to
                ' the service days and a single day counted in the class. Besides the class it
                ' returns the months left until the next class, the years already spent in the
                ' class, the next class and its name.
                ClasseStipendio96 = ClasseStipendioGiorni(#12/31/1995#.AddDays(1), GiorniComplessivi96 + 1, GiorniNellaClasse96 + 1, MansioneStipendio96, MesiMancanti96, AnniClasse96, ClasseSuccessiva96, NomeClasse96)
                Dim MesiResidui As Integer
                Dim OreAnnue As Integer
                Dim OreAggiornamento96 As Integer
                Dim DifferenzaClassi As Integer
                Dim AnniMancanti96 As Integer
                Dim DataProssimoCambio96 As Date
                MesiResidui = 0
                OreAnnue = 0
                OreAggiornamento96 = 0
                DifferenzaClassi = ClasseSuccessiva96 - ClasseStipendio96
                ' Integer division drops partial years, so 30 remaining months count as 2 years.
                AnniMancanti96 = MesiMancanti96 \ 12
                DataProssimoCambio96 = DataErrata
                ' The update-hour rule applies only below class 35; from class 35 up, the next
                ' change is set to 1.1.2100 and no hours are charged.
                If ClasseStipendio96 < 35 Then
                    If Mansione < 3 Then
                        If ClasseStipendio96 = 0 Then
                            OreAnnue = 10
                        Else
                            ' The hours are 60 divided by the gap to the next class. Math.Round
                            ' rounds halves to even, so a gap of 6 gives 10 hours, and a gap of 8
                            ' gives 7.5, which rounds to 8.
                            OreAnnue = CInt(Math.Round(60 / DifferenzaClassi, 0))
                        End If
                    Else
                        If ClasseStipendio96 = 0 Then
                            ' For class 0 the value is 100/6, about 16.67, which rounds to 17
                            ' hours a year. With a class gap of 8, the value 100/8 = 12.5 rounds
                            ' to 12.
                            OreAnnue = CInt(Math.Round(100 / 6, 0))
                        Else
                            OreAnnue = CInt(Math.Round(100 / DifferenzaClassi, 0))
                        End If
                    End If
                    If AnniMancanti96 > 0 Then
                        ' With 17 hours a year and 3 years to go, the total is 51 hours. When
                        ' fewer than 12 months remain, AnniMancanti96 is 0 and the total stays 0.
                        OreAggiornamento96 = OreAnnue * AnniMancanti96
                    End If
                    ' The next change always falls on 1 January: 3 remaining years give 1.1.1999.
                    DataProssimoCambio96 = DateSerial(1996 + AnniMancanti96, 1, 1)
                Else
                    DataProssimoCambio96 = DateSerial(2100, 1, 1)
                    OreAggiornamento96 = 0
                End If
                Classe96 = ClasseStipendio96.ToString
                AnniNellaClasse = AnniClasse96
                AnniMancanti = AnniMancanti96
                OreAggiornamento = OreAggiornamento96
                DataProssimoCambio = DataProssimoCambio96
                ClasseSuccessiva = CStr(ClasseSuccessiva96)
                AnnoClasse96Assegnata = ClasseStipendio96
                NomeClasse96Assegnata = NomeClasse96
                AnnoClasseSuccessivaAssegnata = ClasseSuccessiva96
                ' The name of the next class is looked up at the next change date, not at
                ' 1.1.1996.
                NomeClasseSuccessivaAssegnata = Nomeclasse95(DataProssimoCambio96, ClasseSuccessiva96)
                Dim Stipendio95Senza As Decimal
                Dim Funzione95 As Decimal
                Dim AumentiContratto95 As Decimal
                Dim StipendioTot95 As Decimal
                Dim ValoreAdPersona As Decimal
                Dim TipoAumento As String
                TipoAumento = ""
                ValoreAdPersona = ImpAdPersona(#12/31/1995#, 0)
                Stipendio95Senza = ImpStipendi(AnniStipendio95, Mansione, #12/31/1995#) + ImpAumentiStip(#12/31/1995#, Mansione, CByte(ScattiStipendio95), 1)
                Funzione95 = ImpFunzione(AnniStipendioFunzione, MansioneStipendio95, #12/31/1995#) + ImpAumentiFunz(#12/31/1995#, MansioneStipendio95, CByte(ScattiFunzione))
                'Aumento
                AumentiContratto95 = VacanzAumento(#12/31/1995#, AnniStipendio95, Mansione, TipoAumento)
                '=========STIPENDIO TOTALE 31.12.1995=======
                '=========STIPENDIO TOTALE 31.12.1995=======
                '=========STIPENDIO TOTALE 31.12.1995=======
                StipendioTot95 = Funzione95 + Stipendio95Senza + 240000D + AumentiContratto95 + ValoreAdPersona
                ' Stip95 includes the fixed 240000 but excludes the function amount, the contract
                ' increases and the ad personam amount, all of which are part of StipTot95.
                Stip95 = Stipendio95Senza + 240000D
                Funz95 = Funzione95
                Aumenti95 = AumentiContratto95
                StipTot95 = StipendioTot95
                '==============NUOVA TABELLA 1996: STIPENDIO OTTENUTO AL 1.1.1996================
                '==============NUOVA TABELLA 1996: STIPENDIO OTTENUTO AL 1.1.1996================
                '==============NUOVA TABELLA 1996: STIPENDIO OTTENUTO AL 1.1.1996================
                Dim Stipendio96Nuovo As Decimal
                Dim Differenza95_96 As Decimal
                ' Classe96 was stored as a string a few lines above, so it is converted back to
                ' get the class number used for the 1996 table.
                Stipendio96Nuovo = ImpStipendi(CInt(Classe96), MansioneStipendio96, #12/31/1995#.AddDays(1))
                Stip96 = Stipendio96Nuovo
                StipTot96 = Stipendio96Nuovo
                Differenza95_96 = StipendioTot95 - Stipendio96Nuovo
                ' Gaps below 1000, including negative ones where the new salary is higher, give no
                ' ad personam amount. For example, 25,000,000 against 24,999,500 leaves 500, which
                ' becomes 0.
                If Differenza95_96 < 1000 Then
                    Differenza95_96 = 0
                End If
                AdPersonaAnnuale = Differenza95_96
                ' With at most 2 years until the next class, the run succeeds without any rateo.
                ' Incremento96/97, Rateo96Annuale and Rateo97Annuale then keep the -2000 marker,
                ' so Rateo96Mensile and Rateo97Mensile return -2000.
                If AnniMancanti <= 2 Then
                    CalcoloEffettuato = True
                    Return True
                End If
                Dim DiffMesi95_96 As Integer
                DiffMesi95_96 = 0
                ' This is the gap in months between the start of the next class and the service
                ' already accrued. For example, class 18 against 162 months gives 216 - 162 = 54,
                ' so the run goes on. A gap of 6 months or less also ends the run without a rateo.
                DiffMesi95_96 = ClasseSuccessiva96 * 12 - MesiTotali96
                If DiffMesi95_96 <= 6 Then
                    CalcoloEffettuato = True
                    Return True
                End If
                Dim InquadramentoAnni96 As Integer
                Dim RateoBasePerScatti As Decimal
                Dim StipendioBase1995 As Decimal
                InquadramentoAnni96 = AnniRecuperoAnzianitaGiuridica(Mansione)
                ' An unknown code sets the base rateo to -2000 and shows a message box, but the
                ' calculation carries on using that value.
                TrovaRateoBase(RateoBasePerScatti, Mansione)
                StipendioBase1995 = ImpStipendi(AnniStipendio95, MansioneStipendio96, #12/31/1995#)
                '================AUMENTI DI SCATTO: PRIMA DATA DI CAMBIO===============
                Dim MesiEconomiciA As Integer
                Dim GiorniEconomiciA As Integer
                Dim MesiGiuridiciA As Integer
                Dim GiorniGiuridiciA As Integer
                Dim AnniA As Integer
                Dim ScattiA As Integer
                Dim AnniEconA As Integer
                Dim MesiCambioA As Integer
                MesiEconomiciA = MesiComplessivi95
                GiorniEconomiciA = MesiComplessivi95 * 30
                ' Change point A keeps the economic months and moves the juridical total forward
                ' by MesiCambioEconomico months.
                MesiGiuridiciA = MesiComplessivi + MesiCambioEconomico
                GiorniGiuridiciA = (MesiComplessivi + MesiCambioEconomico) * 30
                CalcolaPosizStipGiorni(#12/31/1995#, GiorniGiuridiciA, GiorniEconomiciA, Mansione, AnniA, ClasseStipendio95, ScattiA, AnniEconA, MesiCambioA, DataProssimoCambio95, Opzione)
                Dim IncrementoStipendio As Decimal
                Dim IncrementoFunzione As Decimal
                Dim IncrementoA As Decimal
                Dim MesiMaturatiA As Decimal
                Dim MesiComplessiviA As Decimal
                Dim RateoA As Decimal
                Dim DataCambioA As Date
                ' The increase at A is the salary at A's years minus the 31.12.1995 base, less the
                ' base rateo for each step between Scatti95 and ScattiA.
                IncrementoStipendio = ImpStipendi(AnniA, MansioneStipendio96, #12/31/1995#) - StipendioBase1995 - (ScattiStipendio95 - ScattiA) * RateoBasePerScatti
                IncrementoFunzione = ImpFunzione(AnniA, MansioneStipendio95, #12/31/1995#) - ImpFunzione(AnniStipendio95, MansioneStipendio95, #12/31/1995#)
                IncrementoA = IncrementoStipendio + IncrementoFunzione
                ' AnniA is replaced only after both increases have used the value from the
                ' placement. CInt rounds halves to even, so 174/12 = 14.5 becomes 14, and 175
                ' months becomes 15.
                AnniA = CInt(MesiGiuridiciA / 12)
                MesiMaturatiA = MesiComplessivi - AnniStipendio95 * 12
                MesiComplessiviA = (AnniA - AnniStipendio95) * 12
                ' If the months accrued since the last salary year exceed A's span, the span is
                ' taken off once, so the accrued months refer to the current span.
                If MesiMaturatiA > MesiComplessiviA Then
                    MesiMaturatiA = MesiMaturatiA - MesiComplessiviA
                End If
                ' The two 18s cancel, so RateoA = IncrementoA × MesiMaturatiA / MesiComplessiviA.
                ' For example, 360000 × 8 / 24 = 120000. If MesiComplessiviA is 0, the rateo
                ' stays 0.
                RateoA = 0
                If MesiComplessiviA > 0 Then
                    RateoA = CDec(18 * CDbl(IncrementoA) * CDbl(MesiMaturatiA) / CDbl(MesiComplessiviA * 18))
                End If
                ' DateAdd clamps the day to the end of the month: a MesiCambioEconomico of 5 adds
                ' 4 months to 31.12.1995 and gives 30 April 1996.
                DataCambioA = DateAdd("m", MesiCambioEconomico - 1, #12/31/1995#)
                '================AUMENTI DI SCATTO: SECONDA DATA DI CAMBIO===============
                Dim MesiEconomiciB As Integer
                Dim GiorniEconomiciB As Integer
                Dim MesiGiuridiciB As Integer
                Dim GiorniGiuridiciB As Integer
                Dim AnniB As Integer
                Dim ScattiB As Integer
                Dim AnniEconB As Integer
                Dim MesiCambioB As Integer
                MesiEconomiciB = MesiComplessivi95
                GiorniEconomiciB = MesiEconomiciB * 30
                ' Change point B is built like A, but moves the juridical total forward by
                ' MesiCambioGiuridico instead of MesiCambioEconomico.
                MesiGiuridiciB = MesiComplessivi + MesiCambioGiuridico
                GiorniGiuridiciB = MesiGiuridiciB * 30
                CalcolaPosizStipGiorni(#12/31/1995#, GiorniGiuridiciB, GiorniEconomiciB, Mansione, AnniB, ClasseStipendio95, ScattiB, AnniEconB, MesiCambioB, DataProssimoCambio95, Opzione)
                Dim MesiMaturatiB As Integer
                Dim IncrementoB As Decimal
                Dim MesiComplessiviB As Integer
                Dim RateoB As Decimal
                Dim DataCambioB As Date
                ' Unlike MesiMaturatiA, these months are not reduced by B's span.
                MesiMaturatiB = MesiComplessivi - AnniStipendio95 * 12
                IncrementoStipendio = ImpStipendi(AnniB, MansioneStipendio96, #12/31/1995#) - ImpStipendi(AnniStipendio95, MansioneStipendio96, #12/31/1995#) - (ScattiStipendio95 - ScattiB) * RateoBasePerScatti
                IncrementoFunzione = ImpFunzione(AnniB, MansioneStipendio95, #12/31/1995#) - ImpFunzione(AnniStipendio95, MansioneStipendio95, #12/31/1995#)
                IncrementoB = IncrementoStipendio + IncrementoFunzione
                MesiComplessiviB = (AnniB - AnniStipendio95) * 12
                RateoB = 0
                If MesiComplessiviB > 0 Then
                    ' Here the factor 18/12 does not cancel: an increase of 360000 with 8 of 24
                    ' months gives 18 × 360000 × 8 / 288 = 180000.
                    RateoB = CDec(18 * CDbl(IncrementoB) * MesiMaturatiB / (MesiComplessiviB * 12))
                End If
                DataCambioB = DateAdd("m", MesiCambioGiuridico - 1, #12/31/1995#)
                '================RIPARTIZIONE DEI RATEI TRA 1996 E 1997===============
                Dim IncrementoCalc96 As Decimal
                Dim IncrementoCalc97 As Decimal
                Dim MesiMaturatiCalc96 As Integer
                Dim MesiMaturatiCalc97 As Integer
                Dim MesiComplessiviCalc96 As Integer
                Dim MesiComplessiviCalc97 As Integer
                Dim RateoCalc96 As Decimal
                Dim RateoCalc97 As Decimal
                ' The earlier of the two change dates sets the 1996 rateo if it falls within 1996.
                ' A later date that falls within 1997 adds the 1997 rateo, based on the difference
                ' between the two increases. Dates after 1997 contribute nothing.
                If DataCambioA = DataCambioB Then
                    If DataCambioA <= DateSerial(1996, 12, 31) Then
                        RateoCalc96 = RateoA
                        IncrementoCalc96 = IncrementoA
                        MesiComplessiviCalc96 = CInt(MesiComplessiviA)
                        MesiMaturatiCalc96 = CInt(MesiMaturatiA)
                    ElseIf DataCambioA > DateSerial(1996, 12, 31) And DataCambioB <= DateSerial(1997, 12, 31) Then
                        RateoCalc97 = RateoA
                        IncrementoCalc97 = IncrementoA
                        MesiComplessiviCalc97 = CInt(MesiComplessiviA)
                        MesiMaturatiCalc97 = CInt(MesiMaturatiA)
                    End If
                ElseIf DataCambioA > DataCambioB Then
                    If DataCambioB <= DateSerial(1996, 12, 31) Then
                        RateoCalc96 = RateoB
                        IncrementoCalc96 = IncrementoB
                        MesiComplessiviCalc96 = MesiComplessiviB
                        MesiMaturatiCalc96 = MesiMaturatiB
                        If DataCambioA >= DateSerial(1996, 12, 31) And DataCambioA <= DateSerial(1997, 12, 31) Then
                            IncrementoCalc97 = IncrementoA - IncrementoB
                            MesiComplessiviCalc97 = MesiComplessiviB
                            MesiMaturatiCalc97 = CInt(MesiMaturatiA)
                            If MesiComplessiviCalc97 > 0 Then
                                RateoCalc97 = CDec(18 * CDbl(IncrementoCalc97) * MesiMaturatiCalc97 / (MesiComplessiviCalc97 * 12))
                            End If
                        End If
                    ElseIf DataCambioB > DateSerial(1996, 12, 31) And DataCambioB <= DateSerial(1997, 12, 31) Then
                        RateoCalc97 = RateoB
                        IncrementoCalc97 = IncrementoB
                        MesiComplessiviCalc97 = MesiComplessiviB
                        MesiMaturatiCalc97 = MesiMaturatiB
                    End If
                ElseIf DataCambioA < DataCambioB Then
                    If DataCambioA <= DateSerial(1996, 12, 31) Then
                        RateoCalc96 = RateoA
                        IncrementoCalc96 = IncrementoA
                        MesiComplessiviCalc96 = CInt(MesiComplessiviA)
                        MesiMaturatiCalc96 = CInt(MesiMaturatiA)
                        If DataCambioB >= DateSerial(1996, 12, 31) And DataCambioB <= DateSerial(1997, 12, 31) Then
                            IncrementoCalc97 = IncrementoB - IncrementoA
                            MesiComplessiviCalc97 = CInt(MesiComplessiviA)
                            MesiMaturatiCalc97 = MesiMaturatiB
                            If MesiComplessiviCalc97 > 0 Then
                                RateoCalc97 = CDec(18 * CDbl(IncrementoCalc97) * MesiMaturatiCalc97 / (MesiComplessiviCalc97 * 12))
                            End If
                        End If
                    ElseIf DataCambioA > DateSerial(1996, 12, 31) And DataCambioA <= DateSerial(1997, 12, 31) Then
                        RateoCalc97 = RateoA
                        IncrementoCalc97 = IncrementoA
                        MesiComplessiviCalc97 = CInt(MesiComplessiviA)
                        MesiMaturatiCalc97 = CInt(MesiMaturatiA)
                    End If
                End If
                ' The public fields are written only when both the rateo and the span are
                ' positive. Otherwise they keep the -2000 marker.
                If RateoCalc96 > 0 And MesiComplessiviCalc96 > 0 Then
                    ' The 1996 rateo is recomputed with the factor 18/18, so a rateo taken from B
                    ' at 180000 becomes 360000 × 8 / 24 = 120000 here.
                    RateoCalc96 = CDec(18 * CDbl(IncrementoCalc96) * MesiMaturatiCalc96 / (MesiComplessiviCalc96 * 18))
                    Incremento96 = IncrementoCalc96
                    MesiMaturati96 = MesiMaturatiCalc96
                    MesiComplessivi96 = MesiComplessiviCalc96
                    Rateo96Annuale = RateoCalc96
                End If
                If RateoCalc97 > 0 And MesiComplessiviCalc97 > 0 Then
                    ' The 1997 rateo keeps the factor 18/12, that is, 1.5 × increase × accrued
                    ' months / span.
                    RateoCalc97 = CDec(18 * CDbl(IncrementoCalc97) * MesiMaturatiCalc97 / (MesiComplessiviCalc97 * 12))
                    Incremento97 = IncrementoCalc97
                    MesiMaturati97 = MesiMaturatiCalc97
                    MesiComplessivi97 = MesiComplessiviCalc97
                    Rateo97Annuale = RateoCalc97
                End If
                Rateo96AnnualeParz = RateoCalc96
                Rateo96AnnualeSucc = RateoCalc97
                '=====================LE UNICHE VARIABILI AD ESSERE SALVATE SONO: Rateo e Ad personam
                '=====================LE UNICHE VARIABILI AD ESSERE SALVATE SONO: Rateo e Ad personam
                '=====================LE UNICHE VARIABILI AD ESSERE SALVATE SONO: Rateo e Ad personam
                ImportoAdPersona9601 = StipDef + RateoCalc96 'Voce da immettere nell'ad personam
                ' The 1997 amount adds both years' rateo, so it is never below the 1.1.1996 amount
                ' when both rateos are positive.
                ImportoAdPersona97 = StipDef + RateoCalc96 + RateoCalc97 'Voce da immettere nell'ad personam
                ' Only this full path sets FlagInquadramenti; the earlier successful returns leave
                ' it untouched.
                FlagInquadramenti = 1
                CalcoloEffettuato = True
                Return CalcoloEffettuato
        End Select
        Select Case Err.Number
            Case 5
                ShowError()
                Resume
            Case 91, 430
                ShowError()
                Return False
            Case 3021
                Return False
            Case Else
                ShowError()
                Return False
        End Select
    End Function
    ''' <summary>
    ''' The base rateo is the amount subtracted for each step when computing the increases. Codes 1
    ''' and 23 share one value, and codes 3 to 6 all map to 360000.
    ''' </summary>
    Private Sub TrovaRateoBase(ByRef _Rateo As Decimal, ByVal _MansioneStipendio95 As Integer)
        Select Case _MansioneStipendio95
            Case 1, 23
                _Rateo = 228000
            Case 2
                _Rateo = 288000
            Case 3
                _Rateo = 360000
            Case 4, 5
                _Rateo = 360000
            Case 6
                _Rateo = 360000
            Case 7
                _Rateo = 432000
            Case 8
                _Rateo = 432000
            Case 9
                _Rateo = 528000
            Case 10, 11
                _Rateo = 600000
            Case Else
                ' The value is set before the message box, so the caller receives the marker even
                ' while the message is shown.
                _Rateo = ValoreErrato
                MsgBox("Trova Rateo Base" & vbCrLf & "Codice Mansione Errato " & CodiceMansione95.ToString, MsgBoxStyle.Critical, "Attenzione")
        End Select
    End Sub
    ''' <summary>
    ''' Only calculated outputs are reset here. The inputs, TabellaMansione, DatoErrore and
    ''' CalcoloEffettuato are left as they are.
    ''' </summary>
    Private Sub AzzeraValoriCalcolati()
        CodiceMansione95 = ""
        DataCorrente = DataErrata
        AnniGiuridEcon = ValoreErrato
        MesiGiuridEcon = ValoreErrato
        AnniSoloEcon = ValoreErrato
        MesiSoloEcon = ValoreErrato
        AnniComplessivi = ValoreErrato
        MesiComplessivi = ValoreErrato
        Anni95 = ValoreErrato
        Scatti95 = ValoreErrato
        Classe95 = ""
        Classe96 = ""
        AnniNellaClasse = ValoreErrato
        AnniMancanti = ValoreErrato
        OreAggiornamento = ValoreErrato
        DataProssimoCambio = DataErrata
        ClasseSuccessiva = ""
        AnnoClasse96Assegnata = ValoreErrato
        NomeClasse96Assegnata = ""
        AnnoClasseSuccessivaAssegnata = ValoreErrato
        NomeClasseSuccessivaAssegnata = ""
        Stip95 = ValoreErrato
        Funz95 = ValoreErrato
        Aumenti95 = ValoreErrato
        StipTot95 = ValoreErrato
        Stip96 = ValoreErrato
        StipTot96 = ValoreErrato
        AdPersonaAnnuale = ValoreErrato
        Incremento96 = ValoreErrato
        MesiMaturati96 = ValoreErrato
        MesiComplessivi96 = ValoreErrato
        Rateo96Annuale = ValoreErrato
        Incremento97 = ValoreErrato
        MesiMaturati97 = ValoreErrato
        MesiComplessivi97 = ValoreErrato
        Rateo97Annuale = ValoreErrato
        ImportoAdPersona9601 = ValoreErrato
        ImportoAdPersona97 = ValoreErrato
    End Sub

End Class
