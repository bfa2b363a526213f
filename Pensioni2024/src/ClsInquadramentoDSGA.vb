''' <summary>
''' Computes a one-row salary placement (inquadramento) for the InquadroDSGA table in
''' VbInquadramenti.DsInquadramenti. Setting any of the Friend properties with EffettuaRicalcolo
''' left True reruns CalcolaInquadramentoDSGA2000. That method clears the table, builds the
''' seniority figures and hands a fresh row to InquadramentoDSGA_2000. The worker reads stipend
''' amounts through VBLeggeImporti, finds salary classes through
''' VbInquadramenti.ClasseStipendioGiorni and fills every result column of that row. The row is
''' added only on a full run, so a run that stops early leaves the table empty.
''' </summary>
Public Class ClsInquadramentoDSGA

    Friend FlagAnno2013 As Boolean = False

    Friend TabellaMansione As DataTable
    Friend DataErrata As Date = New Date(1900, 1, 1)
    ''' <summary>
    ''' Built once, when the object is created, from DataErrata using the current culture's short
    ''' date format.
    ''' </summary>
    Friend DataErrata_S As String = DataErrata.ToShortDateString
    Friend ValoreErrato As Integer = -2000

    Private _DatoErrore As String = "Calcolo Inquadramento Iniziale: "

    ' ********************************************************************************
    ' Inizio Dichiarazione Property 
    ' ********************************************************************************


    Private _CodiceMansione As Integer = ValoreErrato

    ''' <summary>
    ''' Each setter stores the value and, unless EffettuaRicalcolo is False, reruns the whole
    ''' calculation, which clears and refills the table. To set several inputs, pass False on all
    ''' but the last so the calculation runs once. Code inside the calculation must use the False
    ''' form, because the calculation is itself started from these setters.
    ''' </summary>
    Friend Property CodiceMansione(Optional ByVal EffettuaRicalcolo As Boolean = True) As Integer
        Get
            CodiceMansione = _CodiceMansione
        End Get

        Set(ByVal value As Integer)
            _CodiceMansione = value
            If EffettuaRicalcolo = True Then
                CalcolaInquadramentoDSGA2000()
            End If
        End Set
    End Property


    ' ********************************************************************************
    Private _MesiEconomici As Integer = 0

    ''' <summary>
    ''' Read by CalcolaInquadramentoDSGA2000 together with AnniEconomici as a total month count.
    ''' </summary>
    Friend Property MesiEconomici(Optional ByVal EffettuaRicalcolo As Boolean = True) As Integer
        Get
            MesiEconomici = _MesiEconomici
        End Get

        Set(ByVal value As Integer)
            _MesiEconomici = value
            If EffettuaRicalcolo = True Then
                CalcolaInquadramentoDSGA2000()
            End If
        End Set
    End Property


    ' ********************************************************************************
    Private _AnniEconomici As Integer = 0

    Friend Property AnniEconomici(Optional ByVal EffettuaRicalcolo As Boolean = True) As Integer
        Get
            AnniEconomici = _AnniEconomici
        End Get

        Set(ByVal value As Integer)
            _AnniEconomici = value
            If EffettuaRicalcolo = True Then
                CalcolaInquadramentoDSGA2000()
            End If
        End Set
    End Property

    ' ********************************************************************************
    Private _GiorniEconomici As Integer = 0

    ''' <summary>
    ''' The calculation overwrites this with economic months times 30 and later with 0, so a
    ''' caller's value does not survive a run.
    ''' </summary>
    Friend Property GiorniEconomici(Optional ByVal EffettuaRicalcolo As Boolean = True) As Integer
        Get
            GiorniEconomici = _GiorniEconomici
        End Get

        Set(ByVal value As Integer)
            _GiorniEconomici = value
            If EffettuaRicalcolo = True Then
                CalcolaInquadramentoDSGA2000()
            End If
        End Set
    End Property

    ' ********************************************************************************
    Private _MesiGiuridici As Integer = 0

    Friend Property MesiGiuridici(Optional ByVal EffettuaRicalcolo As Boolean = True) As Integer
        Get
            MesiGiuridici = _MesiGiuridici
        End Get

        Set(ByVal value As Integer)
            _MesiGiuridici = value
            If EffettuaRicalcolo = True Then
                CalcolaInquadramentoDSGA2000()
            End If
        End Set
    End Property

    ' ********************************************************************************
    Private _AnniGiuridici As Integer = 0

    ''' <summary>
    ''' Combined with MesiGiuridici into the months-in-role figure, for example 10 years and 4
    ''' months give 124.
    ''' </summary>
    Friend Property AnniGiuridici(Optional ByVal EffettuaRicalcolo As Boolean = True) As Integer
        Get
            AnniGiuridici = _AnniGiuridici
        End Get

        Set(ByVal value As Integer)
            _AnniGiuridici = value
            If EffettuaRicalcolo = True Then
                CalcolaInquadramentoDSGA2000()
            End If
        End Set
    End Property

    ' ********************************************************************************
    Private _AnniFunzione As Integer = 0

    Friend Property AnniFunzione(Optional ByVal EffettuaRicalcolo As Boolean = True) As Integer
        Get
            AnniFunzione = _AnniFunzione
        End Get

        Set(ByVal value As Integer)
            _AnniFunzione = value
            If EffettuaRicalcolo = True Then
                CalcolaInquadramentoDSGA2000()
            End If
        End Set
    End Property

    ' ********************************************************************************
    Private _MesiFunzione As Integer = 0

    Friend Property MesiFunzione(Optional ByVal EffettuaRicalcolo As Boolean = True) As Integer
        Get
            MesiFunzione = _MesiFunzione
        End Get

        Set(ByVal value As Integer)
            _MesiFunzione = value
            If EffettuaRicalcolo = True Then
                CalcolaInquadramentoDSGA2000()
            End If
        End Set
    End Property

    ' ********************************************************************************
    Private _GiorniGiuridici As Integer = 0

    ''' <summary>
    ''' Passed as the days in role; a value above 15 adds one month to the seniority.
    ''' </summary>
    Friend Property GiorniGiuridici(Optional ByVal EffettuaRicalcolo As Boolean = True) As Integer
        Get
            GiorniGiuridici = _GiorniGiuridici
        End Get

        Set(ByVal value As Integer)
            _GiorniGiuridici = value
            If EffettuaRicalcolo = True Then
                CalcolaInquadramentoDSGA2000()
            End If
        End Set
    End Property

    ' ********************************************************************************
    ' Fine Dichiarazione Property 
    ' ********************************************************************************


    Friend DataCalcolo As Date = DataErrata
    ''' <summary>
    ''' These fields start at the ValoreErrato or DataErrata sentinel. The worker keeps its results
    ''' in locals of the same names and writes them into row columns, not into these fields.
    ''' </summary>
    Friend ClasseAssegnata As Integer = ValoreErrato
    Friend DataProssimocambio As Date = DataErrata
    Friend ClasseSucc As Integer = ValoreErrato
    Friend DataCambioClasse As Date = DataErrata
    Friend StipInizDirettAmm As Decimal = ValoreErrato
    Friend StipInizRespAmm As Decimal = ValoreErrato
    Friend DiffStipIn As Decimal = ValoreErrato
    Friend DiffStipIn70 As Decimal = ValoreErrato
    Friend DifStipClasRes As Decimal = ValoreErrato
    Friend StipInquadroInizDirAmm As Decimal = ValoreErrato
    Friend StipClasseSuccRes As Decimal = ValoreErrato
    Friend StipAnzianMatRes As Decimal = ValoreErrato
    Friend MesiClasse As Integer = ValoreErrato
    Friend MesiMaturati As Integer = ValoreErrato
    Friend StipRateoMaturatoRes As Decimal = ValoreErrato
    Friend StipTotAssegn As Decimal = ValoreErrato
    Friend MatStipRes As Decimal = ValoreErrato
    Friend StipInfDir As Decimal = ValoreErrato
    Friend ClasseDirInf As Integer = ValoreErrato
    Friend StipSupDir As Decimal = ValoreErrato
    Friend ClasseDirSup As Integer = ValoreErrato
    Friend DifStipDir As Decimal = ValoreErrato
    Friend GiorniDellaClasse As Integer = ValoreErrato
    Friend DiffStipTemporizza As Decimal = ValoreErrato
    Friend GiorniMaturati As Integer = ValoreErrato
    Friend AnniTot As Integer = ValoreErrato
    Friend MesiTot As Integer = ValoreErrato
    Friend GiorniTot As Integer = ValoreErrato
    Friend AnniTemp As Integer = ValoreErrato
    Friend MesiTemp As Integer = ValoreErrato
    Friend GiorniTemp As Integer = ValoreErrato
    Friend AdPersona As Decimal = ValoreErrato

    Friend Function CalcolaInquadramentoDSGA2000() As Boolean
        ' Passed to the worker as its _DataCalcolo argument.
        Const DECORRENZA As Date = #9/1/2000#

        ' Rel1Livello goes in as the old Mansione and must be 3, or the worker stops. Rel2Livello
        ' goes in as the new Mansione.
        Dim Rel1Livello As Integer = 3
        Dim Rel2Livello As Integer = 12
        Dim Rel3Livello As Integer = 120
        Dim Rel4Livello As Integer = 24

        Rel3Livello = MesiGiuridici + AnniGiuridici * 12

        Rel4Livello = GiorniGiuridici

        ' Years are folded into the economic months passed on: 2 years and 3 months give 27.
        Dim MesiEconomiciTot As Integer = AnniEconomici * 12 + MesiEconomici

        ' Cleared first, so after each run the table holds either this run's single row or
        ' nothing, when the worker exits early.
        VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA").Clear()

        Dim Giorni As Integer
        Dim Riga As DataRow

        ' NewRow gives the row the table's columns; it is attached to the table only at the end of
        ' the worker.
        Riga = VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA").NewRow()
        InquadramentoDSGA_2000(Rel3Livello, Rel4Livello, MesiEconomiciTot, Giorni, Rel1Livello, Rel2Livello,
                                DECORRENZA, Riga)

        ' Returns True whatever the worker found, so an empty InquadroDSGA table is the only sign
        ' that no placement was produced.
        Return True

    End Function

    ''' <summary>
    ''' Moves from the old Mansione's stipend to the new one in steps. It computes the stipend held
    ''' in the old Mansione and adds 70% of the gap between the two base stipends, plus a pro-rata
    ''' share toward the next old class. It then finds the pair of new-Mansione classes that
    ''' brackets this total and turns the excess over the lower class into years, months and days of
    ''' seniority.
    ''' </summary>
    Private Sub InquadramentoDSGA_2000(ByVal _MesiRuoloForniti As Integer,
                               ByVal _GiorniRuolo As Integer,
                                ByVal _MesiEconomici As Integer,
                                        ByRef _GiorniEconomiciRif As Integer,
                                    ByRef _MansioneVecchia As Integer,
                                        ByRef _MansioneNuova As Integer,
                                     ByVal _DataCalcolo As Date,
                                     ByRef RigaInquadroDSGA As DataRow,
                                     Optional ByRef Stato As Integer = 0)

        Const _DataDecorDsgaVario As Date = #9/1/2000#
        Const _DataDecorDsgaVecchiV1 As Date = #3/1/2001#
        ' The share of the base-stipend gap that is granted: a gap of 1000 gives 700.
        Const _AumentoDsga2 As Double = 0.7

        Dim TipoCarriera As Byte
        Dim AnniFattiNellaClasse As Byte
        Dim TIntero As Integer
        Dim StipSupDir As Decimal
        Dim StipInfDir As Decimal
        Dim MesiTot As Integer
        Dim AnniTot As Integer
        Dim GiorniTot As Integer

        ' Any runtime error below is reported by FineErr, and execution resumes at the next
        ' statement, so later values may be built on a step that failed.
        On Error GoTo FineErr

        ' Negative months in role end the run with no row and with Stato unchanged.
        If _MesiRuoloForniti < 0 Then Exit Sub

        Dim DataDecorDsgaNew As Date
        Dim DataDecorDsgaVecchi As Date
        Dim AdPersona As Decimal
        Dim Mesi As Integer
        Dim MesiMancantiCambio As Integer
        Dim AnniMat As Integer
        Dim ClasseSuccessiva As Integer
        Dim StipEffettivoMansOld As Decimal
        Dim StipEffettivoMansNew As Decimal
        Dim DiffStipIn As Decimal
        Dim DiffStipIn70 As Decimal
        Dim StipGodimRespAmm As Decimal
        Dim StipInquadroInizDirAmm As Decimal
        Dim StipAnzianMatRes As Decimal
        Dim Paga As Decimal
        Dim ClasseDirInf As Integer
        Dim StipClasseSuccRes As Decimal
        Dim DifStipClasRes As Decimal
        Dim MesiClasse As Integer
        Dim MesiMaturati As Integer
        Dim StipRateoMaturatoRes As Decimal
        Dim StipTotAssegn As Decimal
        Dim AnnMaturat As Integer
        Dim Anni As Integer
        Dim GiorniDellaClasse As Integer
        Dim DifStipDir As Decimal
        Dim DiffStipTemporizza As Decimal
        Dim DataCalcoloInq As Date
        Dim ProssimoCambio As Date

        ' Only old Mansione 3 is accepted; otherwise a message is shown, Stato becomes -1 and no
        ' row is added.
        If _MansioneVecchia <> 3 Then
            VBGenerali.MsgBar("Errore: le Mansioni sono errate")
            Stato = -1
            Exit Sub
        End If

        ' Checks the class field DataCalcolo, not the _DataCalcolo argument. That field starts at
        ' DataErrata, so a caller must set it to the decorrenza or later, or no row is produced.
        If DataCalcolo < _DataDecorDsgaVario Then
            VBGenerali.MsgBar("Errore: le date sono errate")
            Stato = -1
            Exit Sub
        End If

        ' Determina Stipendio iniziale

        ' Scatto intero successivo
        DataDecorDsgaNew = _DataDecorDsgaVario
        DataDecorDsgaVecchi = _DataDecorDsgaVecchiV1
        AdPersona = 0

        ' DateDiff with "m" counts month boundaries crossed from the decorrenza to DataCalcolo;
        ' six boundaries give 6.
        Mesi = DateDiff("m", DataDecorDsgaNew, DataCalcolo) ' Mesi Mancanti
        ' The role months are reduced by the months elapsed. For example, 124 - 6 = 118, which
        ' becomes 119 if _GiorniRuolo is above 15, and AnniMat is then 119 \ 12 = 9.
        MesiMancantiCambio = _MesiRuoloForniti - Mesi

        If _GiorniRuolo > 15 Then
            MesiMancantiCambio = MesiMancantiCambio + 1
        End If

        AnniMat = MesiMancantiCambio \ 12

        ' Seniority is expressed in 30-day months, so 119 months become 3570 days. The False form
        ' writes the economic days without restarting the calculation.
        _GiorniRuolo = MesiMancantiCambio * 30
        GiorniEconomici(False) = _MesiEconomici * 30

        ' The class reached in the old Mansione by the decorrenza, from role days and economic
        ' days.
        ClasseSuccessiva = VbInquadramenti.ClasseStipendioGiorni(DataDecorDsgaNew, _GiorniRuolo, GiorniEconomici(False), _MansioneVecchia, TIntero, AnniFattiNellaClasse, TipoCarriera, "")

        ' The base (class 0) stipend of each Mansione, plus its VacanzAumento amount with the
        ' "AuNo" code.
        StipEffettivoMansOld = VBLeggeImporti.ImpStipendi(0, _MansioneVecchia, DataDecorDsgaNew)
        StipEffettivoMansOld = StipEffettivoMansOld + VBLeggeImporti.VacanzAumento(DataDecorDsgaNew, 0, _MansioneVecchia, "AuNo")

        StipEffettivoMansNew = VBLeggeImporti.ImpStipendi(0, _MansioneNuova, DataDecorDsgaNew)
        StipEffettivoMansNew = StipEffettivoMansNew + VBLeggeImporti.VacanzAumento(DataDecorDsgaNew, 0, _MansioneNuova, "AuNo")

        DiffStipIn = StipEffettivoMansNew - StipEffettivoMansOld
        DiffStipIn70 = DiffStipIn * _AumentoDsga2

        ' The stipend actually held in the old Mansione: the class reached, plus VacanzAumento for
        ' the matured years, plus the ad personam amount read 10 days before the decorrenza. Stato
        ' is passed on by reference to that lookup.
        StipGodimRespAmm = VBLeggeImporti.ImpStipendi(ClasseSuccessiva, _MansioneVecchia, DataDecorDsgaNew)
        StipGodimRespAmm = StipGodimRespAmm + VBLeggeImporti.VacanzAumento(DataDecorDsgaNew, AnniMat, _MansioneVecchia, "AuNo")

        StipGodimRespAmm = StipGodimRespAmm + VBLeggeImporti.ImpAdPersona(DataDecorDsgaNew.AddDays(-10), Stato)
        StipInquadroInizDirAmm = DiffStipIn70 + StipEffettivoMansOld

        ' StipInizDirettAmm receives the new Mansione's base stipend and StipInizRespAmm the old
        ' one's.
        RigaInquadroDSGA("StipInizDirettAmm") = StipEffettivoMansNew
        RigaInquadroDSGA("StipInizRespAmm") = StipEffettivoMansOld
        RigaInquadroDSGA("DiffStipIn") = DiffStipIn
        RigaInquadroDSGA("DiffStipIn70") = DiffStipIn70
        RigaInquadroDSGA("StipInquadroInizDirAmm") = StipInquadroInizDirAmm

        ' The part of the held stipend that comes from seniority above the old base.
        StipAnzianMatRes = StipGodimRespAmm - StipEffettivoMansOld
        Paga = StipEffettivoMansOld + StipAnzianMatRes
        RigaInquadroDSGA("StipGodimRespAmm") = StipGodimRespAmm
        RigaInquadroDSGA("StipAnzianMatRes") = StipAnzianMatRes

        ' **** Calcolo Assegno Classe Successiva Restante
        ' Mensilizza poi ci sottrae gli appena maturati per
        ' decorrenza.
        ' OCCHIO no che sottrarre gli anni mauruti per il problema che
        ' uno che tu dici magari a marzo va a maggio si trova con la decorrenza
        ' A Marzo che deve sottrargli gli anni maturati x maggio e allora
        ' si prende un mese in meno. Forse è meglio nello scatto successivo
        ' Mantenere la decorrenza al 1 giorno del mese. Anche se giri il problema
        ' esiste ancora perchè anche il fatto dei mancanti a 14 maturato da che
        ' data lo calcoli ? se da X a decorrenza 14 mette un mese meno perchè
        ' c'è la data della decorrenza è successiva al 15. In questo caso se nella
        ' decorrenza è 1 lo conta perchè è immesso il calcolo corretto e lo maturi

        ClasseDirInf = VbInquadramenti.ClasseStipendioGiorni(DataDecorDsgaNew, _GiorniRuolo, GiorniEconomici(False), _MansioneVecchia, TIntero, AnniFattiNellaClasse, TipoCarriera, "")

        ' TipoCarriera, as left by the ClasseStipendioGiorni call above, is treated as the next
        ' old-Mansione class, and its stipend is read here.
        StipClasseSuccRes = VBLeggeImporti.ImpStipendi(TipoCarriera, _MansioneVecchia, DataDecorDsgaNew)
        StipClasseSuccRes = StipClasseSuccRes + VBLeggeImporti.VacanzAumento(DataDecorDsgaNew, TipoCarriera, _MansioneVecchia, "AuNo")

        DifStipClasRes = StipClasseSuccRes - StipGodimRespAmm

        ' Pro-rata toward the next class. With next class 14, lower class 8 and 119 months,
        ' MesiClasse = 72 and MesiMaturati = 119 - 96 = 23, so 23/72 of DifStipClasRes is granted.
        ' If the two classes are equal, MesiClasse is 0, the division raises an error and the
        ' handler resumes past it.
        MesiClasse = (TipoCarriera - ClasseDirInf) * 12
        MesiMaturati = MesiMancantiCambio - ClasseDirInf * 12

        StipRateoMaturatoRes = DifStipClasRes * MesiMaturati / MesiClasse

        RigaInquadroDSGA("StipClasseSuccRes") = StipClasseSuccRes
        RigaInquadroDSGA("DifStipClasRes") = DifStipClasRes
        RigaInquadroDSGA("MesiClasse") = MesiClasse
        RigaInquadroDSGA("MesiMaturati") = MesiMaturati
        RigaInquadroDSGA("StipRateoMaturatoRes") = StipRateoMaturatoRes

        ' The total to be assigned: old base, plus the 70% share, plus the seniority part, plus
        ' the pro-rata.
        StipTotAssegn = StipEffettivoMansOld + DiffStipIn70 + StipAnzianMatRes + StipRateoMaturatoRes
        RigaInquadroDSGA("StipTotAssegn") = StipTotAssegn

        ' Ora cerca la classe superiore con stipendio >
        ' della classe che ci interessa.
        ' Incrementa di 1 anno per volta
        AnnMaturat = 0
        ' Seniority is reset to zero so that the class search in the new Mansione starts from its
        ' lowest class.
        MesiMancantiCambio = 0
        GiorniEconomici(False) = 0
        _GiorniRuolo = 0
        ClasseDirInf = VbInquadramenti.ClasseStipendioGiorni(DataDecorDsgaNew, _GiorniRuolo, GiorniEconomici(False), _MansioneNuova, TIntero, AnniFattiNellaClasse, TipoCarriera, "")
        ' StipSupDir starts at 0, so the loop runs at least once. The loop ends when a
        ' new-Mansione class pays more than StipTotAssegn, or when the class reaches 35. If it
        ' ends through that cap, StipInfDir is never read and stays 0.
        Do Until StipSupDir > StipTotAssegn Or ClasseDirInf >= 35
            StipSupDir = VBLeggeImporti.ImpStipendi(TipoCarriera, _MansioneNuova, DataDecorDsgaNew)
            StipSupDir = StipSupDir + VBLeggeImporti.VacanzAumento(DataDecorDsgaNew, TipoCarriera, _MansioneNuova, "AuNo")

            If StipSupDir > StipTotAssegn Then
                StipInfDir = VBLeggeImporti.ImpStipendi(ClasseDirInf, _MansioneNuova, DataDecorDsgaNew)
                StipInfDir = StipInfDir + VBLeggeImporti.VacanzAumento(DataDecorDsgaNew, ClasseDirInf, _MansioneNuova, "AuNo")
                Exit Do
            Else

                ' Moves seniority into the class just tested: class 14 gives 14*12+10 = 178
                ' months, or 5340 days, and the call then returns the next pair of classes.
                MesiMancantiCambio = TipoCarriera * 12 + 10
                _GiorniRuolo = MesiMancantiCambio * 30

                ClasseDirInf = VbInquadramenti.ClasseStipendioGiorni(DataDecorDsgaNew, _GiorniRuolo, GiorniEconomici(False), _MansioneNuova, TIntero, AnniFattiNellaClasse, TipoCarriera, "")

            End If
        Loop

        ' A class span in 360-day years: classes 8 and 14 give 6 years, or 2160 days.
        Anni = TipoCarriera - ClasseDirInf
        GiorniDellaClasse = Anni * 360

        ' Ora calcolo la classe superiore e la differenza tra i due
        DifStipDir = (StipSupDir - StipInfDir)

        RigaInquadroDSGA("StipInfDir") = StipInfDir
        RigaInquadroDSGA("ClasseDirInf") = ClasseDirInf
        RigaInquadroDSGA("StipSupDir") = StipSupDir
        RigaInquadroDSGA("ClasseDirSup") = TipoCarriera
        RigaInquadroDSGA("DifStipDir") = DifStipDir
        RigaInquadroDSGA("GiorniDellaClasse") = GiorniDellaClasse

        ' Calcolo la differenza rispetto al totale dell'assegno che deve conseguire
        DiffStipTemporizza = StipTotAssegn - StipInfDir
        RigaInquadroDSGA("DiffStipTemporizza") = DiffStipTemporizza
        ' Ora temporizza gli importi.
        Dim GiorniMaturati As Integer
        Dim _AnniTemp As Integer
        Dim _MesiTemp As Integer
        Dim _GiorniTemp As Integer

        '----------- Attenzione importiamo la classe più bassa:

        If DiffStipTemporizza > 0 Then
            ' Days of seniority proportional to the excess. An excess of 300 over a class gap of
            ' 900 across 2160 days gives 720 days. 1000 days split into 2 years, 9 months and 10
            ' days.
            GiorniMaturati = DiffStipTemporizza * GiorniDellaClasse / DifStipDir
            _AnniTemp = GiorniMaturati \ 360
            _MesiTemp = (GiorniMaturati - _AnniTemp * 360) \ 30

            _GiorniTemp = (GiorniMaturati - _AnniTemp * 360 - _MesiTemp * 30)
            RigaInquadroDSGA("GiorniMaturati") = GiorniMaturati
            RigaInquadroDSGA("AnniTemp") = _AnniTemp
            RigaInquadroDSGA("MesiTemp") = _MesiTemp
            RigaInquadroDSGA("GiorniTemp") = _GiorniTemp

            ' The whole years are added to the lower class. Leftover days above 15 round up to a
            ' month, and 12 months carry into a year. When the excess is zero or negative, these
            ' totals stay 0.
            AnniTot = _AnniTemp + ClasseDirInf
            MesiTot = _MesiTemp
            GiorniTot = _GiorniTemp
            If GiorniTot > 15 Then
                MesiTot = MesiTot + 1
            End If
            GiorniTot = 0
            If MesiTot = 12 Then
                AnniTot = AnniTot + 1
                MesiTot = 0
            End If

            RigaInquadroDSGA("AnniTot") = AnniTot
            RigaInquadroDSGA("MesiTot") = MesiTot
            RigaInquadroDSGA("GiorniTot") = GiorniTot
            _MesiRuoloForniti = Mesi + AnniTot * 12 + MesiTot

        End If
        '********** CALCOLO "AdPersona"
        AdPersona = (StipTotAssegn - StipInfDir) \ 12
        RigaInquadroDSGA("AdPersona") = AdPersona
        '*********X StampeBlu1
        DataCalcoloInq = DataCalcolo
        ' Rebuilds the seniority from the computed years and months to look up the class reached
        ' in old Mansione 3.
        MesiMancantiCambio = MesiTot + AnniTot * 12
        If GiorniTot > 15 Then
            MesiMancantiCambio = MesiMancantiCambio + 1
        End If
        GiorniEconomici(False) = 0
        _GiorniRuolo = MesiMancantiCambio * 30
        ClasseDirInf = VbInquadramenti.ClasseStipendioGiorni(DataDecorDsgaNew, _GiorniRuolo, GiorniEconomici(False), _MansioneVecchia, TIntero, AnniFattiNellaClasse, TipoCarriera, "")

        ' TIntero, as left by that lookup, is used as a month count from the decorrenza: 20 gives
        ' a date 20 months later.
        ProssimoCambio = DateAdd("m", TIntero, DataDecorDsgaNew)
        ' The row's DataCalcolo column receives the decorrenza, replacing the value taken from the
        ' DataCalcolo field two steps earlier.
        DataCalcoloInq = DataDecorDsgaNew
        RigaInquadroDSGA("DataCalcolo") = DataCalcoloInq
        RigaInquadroDSGA("ClasseAssegnata") = ClasseDirInf
        RigaInquadroDSGA("ClasseSucc") = TipoCarriera
        RigaInquadroDSGA("DataProssimocambio") = ProssimoCambio

        RigaInquadroDSGA("CodiceDipende") = VbAvvioPensione.DatiAnagrafe.CodiceDipende


        ' Adding the row and then calling AcceptChanges leaves it in the Unchanged state, so the
        ' table shows no pending edits.
        VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA").Rows.Add(RigaInquadroDSGA)
        VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA").AcceptChanges()
        Exit Sub

FineErr:
        ' Err.Number is read before ShowError runs; Resume Next then continues after the statement
        ' that failed.
        Dim Errore As Integer
        Errore = Err.Number
        VBGenerali.ShowError()
        Resume Next

    End Sub

End Class
