''' <summary>
''' Computes where an employee lands in the pay scale after a change of role (mansione). Each input
''' setter recomputes the 360-day totals of legal (giuridica) and economic seniority, then reruns
''' CalcolaTemporizzazione, which stores its outcome in CalcoloEffettuato and any failure reason in
''' DatoErrore. CalcolaTemporizzazione validates the inputs and finds the pay class reached in the
''' old role through VbInquadramenti. It then reads the matured and starting stipends of both roles
''' through VBLeggeImporti and checks VbAvvioPensione.DsStipendi for the new role's level. The
''' public functions derive the ad personam amount, the days spent and still missing in the class,
''' and the next change date from the fields written by the latest run, so read them after the last
''' input is set.
''' </summary>
Public Class ClsInquadroCambioMansione


    ''' <summary>
    ''' Written only on failing branches of CalcolaTemporizzazione; a later successful run leaves
    ''' the old text in place, so read it only when CalcoloEffettuato is False.
    ''' </summary>
    Friend DatoErrore As String = ""   'obbligatorio è inizializzato in procedura Sub new
    Friend Etichetta As String        'VARIABILE DI DEBUG OPZIONALE
    ''' <summary>
    ''' Result of the latest CalcolaTemporizzazione run, refreshed by the constructor and by every
    ''' input setter.
    ''' </summary>
    Friend CalcoloEffettuato As Boolean   'Eseguito inizializzazione od assegnazione di dati e controlli

    ''' <summary>
    ''' Sentinel for unset role codes: both roles start at this value, so while neither is set the
    ''' check requiring different roles fails.
    ''' </summary>
    Private Const ValoreErrato As Integer = -10000
    ''' <summary>
    ''' Sentinel for an unset date; year 3000 lies past the 1 January 2050 limit, so an unset
    ''' DataCalcolo fails the date check.
    ''' </summary>
    Private DataErrata As Date = DateSerial(3000, 1, 1)


    Private _DataCalcolo As Date = DataErrata       'alla data di assegnazione valori esegue i calcoli
    Private _MansioneVecchia As Integer = ValoreErrato      'alla data di assegnazione valori esegue i calcoli
    Private _MansioneNuova As Integer = ValoreErrato       'alla data di assegnazione valori esegue i calcoli
    ''' <summary>
    ''' Seniority inputs in years, months and days; they default to zero, so a fresh object fails
    ''' the zero-seniority check.
    ''' </summary>
    Private _AnniGiuridici As Integer = 0       'alla data di assegnazione valori esegue i calcoli
    Private _MesiGiuridici As Integer = 0       'alla data di assegnazione valori esegue i calcoli
    Private _GiorniGiuridici As Integer = 0     'alla data di assegnazione valori esegue i calcoli
    Private _AnniEconomici As Integer = 0       'alla data di assegnazione valori esegue i calcoli
    Private _MesiEconomici As Integer = 0       'alla data di assegnazione valori esegue i calcoli
    Private _GiorniEconomici As Integer = 0     'alla data di assegnazione valori esegue i calcoli
    Private _AnniFunzione As Integer = 0       'alla data di assegnazione valori esegue i calcoli
    Private _MesiFunzione As Integer = 0       'alla data di assegnazione valori esegue i calcoli
    Private _GiorniFunzione As Integer = 0     'alla data di assegnazione valori esegue i calcoli


    'VARIABILI DA VALORIZZARE IN PROCEDURA
    Private AnniFunzione As Integer
    Private MesiFunzione As Integer
    Private GiorniFunzione As Integer

    Private ClasseAssegnata As Integer = 0


    'RISULTATI
    Private AnnoClasseAssegnata As Integer
    Private MesiMancanti As Integer
    Private AnniNellaClasse As Integer
    Private ClasseSucc As Integer
    Private CodiceMansionePrecedente As Integer
    Private DatoMansionePrecedente As String
    Private CodiceMansioneSuccessiva As Integer
    Private DatoMansioneSuccessiva As String
    Private ClasseVecchiaMansione As Integer
    Private AnnoClasseVecchiaMansione As Integer
    Private StipMaturatoMansPrecedente As Decimal
    Private StipInizialeMansPrecedente As Decimal
    Private StipInizialeMansSuccessiva As Decimal
    Private StipClasseAssegantaMansSuccessiva As Decimal
    Private StipClasseSuccessivaMansSuccessiva As Decimal
    Private ClasseAssegnataNuovaMansione As Integer
    Private ClasseSuccessivaNuovamansione As Integer
    Private StipClasseAssegnataMansSuccessiva As Decimal
    Private StipSupClasseSuccMansSuccessiva As Decimal
    ''' <summary>
    ''' Day totals on the 360-day calendar (year 360, month 30), kept current by
    ''' CalcolaGiornitotali; _GiorniTotaliGiur_Econ is the sum of the other two and feeds the class
    ''' lookup.
    ''' </summary>
    Private _GiorniTotaliEconomici As Integer
    Private _GiorniTotaliGiuridici As Integer
    Private _GiorniTotaliGiur_Econ As Integer


    ''' <summary>
    ''' Converts both seniorities to days, e.g. 2 years 3 months 10 days gives 720 + 90 + 10 = 820;
    ''' it must run before CalcolaTemporizzazione, whose checks read only these cached totals.
    ''' </summary>
    Private Sub CalcolaGiornitotali()
        _GiorniTotaliEconomici = _AnniEconomici * 360 + _MesiEconomici * 30 + _GiorniEconomici
        _GiorniTotaliGiuridici = _AnniGiuridici * 360 + _MesiGiuridici * 30 + _GiorniGiuridici
        _GiorniTotaliGiur_Econ = _GiorniTotaliEconomici + _GiorniTotaliGiuridici

    End Sub

    Public Sub New()

        ' With all defaults the totals are zero, so this first run returns False with the
        ' zero-seniority message.
        CalcolaGiornitotali()
        'In condizioni di errore deve essere inizializzato a false
        CalcoloEffettuato = CalcolaTemporizzazione()

    End Sub

    Public Property DataCalcolo As Date
        Get
            Return _DataCalcolo
        End Get
        Set(ByVal value As Date)
            _DataCalcolo = value

            ' Recompute the totals first, then rerun the full calculation; every setter below
            ' repeats these two steps, so each single assignment refreshes CalcoloEffettuato and
            ' the result fields.
            CalcolaGiornitotali()
            CalcoloEffettuato = CalcolaTemporizzazione()

        End Set
    End Property


    Public Property MansioneVecchia As Integer
        Get
            Return _MansioneVecchia
        End Get
        Set(ByVal value As Integer)
            _MansioneVecchia = value

            CalcolaGiornitotali()
            CalcoloEffettuato = CalcolaTemporizzazione()

        End Set
    End Property

    Public Property MansioneNuova As Integer
        Get
            Return _MansioneNuova
        End Get
        Set(ByVal value As Integer)
            _MansioneNuova = value

            CalcolaGiornitotali()
            CalcoloEffettuato = CalcolaTemporizzazione()

        End Set
    End Property

    Public Property AnniGiuridici As Integer
        Get
            Return _AnniGiuridici
        End Get
        Set(ByVal value As Integer)
            _AnniGiuridici = value

            CalcolaGiornitotali()
            CalcoloEffettuato = CalcolaTemporizzazione()

        End Set
    End Property

    Public Property MesiGiuridici As Integer
        Get
            Return _MesiGiuridici
        End Get
        Set(ByVal value As Integer)
            _MesiGiuridici = value

            CalcolaGiornitotali()
            CalcoloEffettuato = CalcolaTemporizzazione()

        End Set
    End Property

    Public Property GiorniGiuridici As Integer
        Get
            Return _GiorniGiuridici
        End Get
        Set(ByVal value As Integer)
            _GiorniGiuridici = value

            CalcolaGiornitotali()
            CalcoloEffettuato = CalcolaTemporizzazione()

        End Set
    End Property

    Public Property AnniEconomici As Integer
        Get
            Return _AnniEconomici
        End Get
        Set(ByVal value As Integer)
            _AnniEconomici = value

            CalcolaGiornitotali()
            CalcoloEffettuato = CalcolaTemporizzazione()

        End Set
    End Property

    Public Property MesiEconomici As Integer
        Get
            Return _MesiEconomici
        End Get
        Set(ByVal value As Integer)
            _MesiEconomici = value

            CalcolaGiornitotali()
            CalcoloEffettuato = CalcolaTemporizzazione()

        End Set
    End Property

    Public Property GiorniEconomici As Integer
        Get
            Return _GiorniEconomici
        End Get
        Set(ByVal value As Integer)
            _GiorniEconomici = value

            CalcolaGiornitotali()
            CalcoloEffettuato = CalcolaTemporizzazione()

        End Set
    End Property

    ''' <summary>
    ''' Total legal seniority in months, rounding a remainder over 15 days up: 1 year 20 days is 380
    ''' days, 380 \ 30 = 12 with remainder 20, giving 13; a remainder of exactly 15 stays down.
    ''' </summary>
    Public Function MesiGiuridiciTotali() As Integer
        Dim resto As Integer
        resto = (_GiorniGiuridici + _MesiGiuridici * 30 + _AnniGiuridici * 360)
        MesiGiuridiciTotali = resto \ 30
        If resto Mod 30 > 15 Then
            MesiGiuridiciTotali = MesiGiuridiciTotali + 1
        End If
    End Function
    ''' <summary>
    ''' Same 30-day rounding as MesiGiuridiciTotali, applied to economic seniority.
    ''' </summary>
    Public Function MesiEconomiciTotali() As Integer
        Dim resto As Integer

        resto = _AnniEconomici * 360 + _MesiEconomici * 30 + _GiorniEconomici
        MesiEconomiciTotali = resto \ 30
        If resto Mod 30 > 15 Then
            MesiEconomiciTotali = MesiEconomiciTotali + 1
        End If
    End Function

    ''' <summary>
    ''' Rounds the combined legal and economic day count, not the sum of two rounded values:
    ''' remainders of 10 and 10 give 20 and round up here, while each part alone would round down.
    ''' </summary>
    Public Function MesiTotaliIniziali() As Integer
        Dim resto As Integer
        resto = (_AnniEconomici + _AnniGiuridici) * 360 + (_MesiEconomici + _MesiGiuridici) * 30 + _GiorniGiuridici + _GiorniEconomici

        MesiTotaliIniziali = resto \ 30
        If resto Mod 30 > 15 Then
            MesiTotaliIniziali = MesiTotaliIniziali + 1
        End If
    End Function


    ''' <summary>
    ''' Amount already matured in the old role above its starting stipend; both operands are filled
    ''' by CalcolaTemporizzazione.
    ''' </summary>
    Public Function DiffStipMansprecedente() As Decimal
        DiffStipMansprecedente = StipMaturatoMansPrecedente - StipInizialeMansPrecedente

    End Function

    ''' <summary>
    ''' Carries that matured increment onto the new role's starting stipend, e.g. 1200 − 1000 = 200
    ''' added to 1100 gives 1300.
    ''' </summary>
    Public Function StipMaturatoMansSuccessiva() As Decimal
        StipMaturatoMansSuccessiva = StipInizialeMansSuccessiva + DiffStipMansprecedente()

    End Function

    ''' <summary>
    ''' Length of the class span in days, counting each class step as a 360-day year.
    ''' </summary>
    Public Function GiorniTotaliClasse() As Integer
        GiorniTotaliClasse = (ClasseSuccessivaNuovamansione - ClasseAssegnataNuovaMansione) * 360

    End Function

    ''' <summary>
    ''' Stipend gap between the assigned class and the next one in the new role; it is the divisor
    ''' in GiorniPassati.
    ''' </summary>
    Public Function DifStipClasseSuccessiva() As Decimal
        DifStipClasseSuccessiva = StipSupClasseSuccMansSuccessiva - StipClasseAssegnataMansSuccessiva

    End Function

    ''' <summary>
    ''' Part of the carried-over stipend that exceeds the stipend of the assigned class.
    ''' </summary>
    Public Function AdPersonam() As Decimal
        AdPersonam = StipMaturatoMansSuccessiva() - StipClasseAssegnataMansSuccessiva

    End Function

    ''' <summary>
    ''' Converts the ad personam amount into days already served by proportion: with AdPersonam 200,
    ''' a 720-day span and a gap of 600, 200 × 720 / 600 = 240 days; CInt rounds halves to even.
    ''' </summary>
    Public Function GiorniPassati() As Integer
        GiorniPassati = CInt((AdPersonam() * GiorniTotaliClasse()) / DifStipClasseSuccessiva())
    End Function

    ''' <summary>
    ''' Days still to serve before the next class, e.g. 720 − 240 = 480.
    ''' </summary>
    Public Function GiorniMancanti() As Integer
        GiorniMancanti = GiorniTotaliClasse() - GiorniPassati()

    End Function

    ''' <summary>
    ''' Whole 30-day months in GiorniPassati after removing AnniNellaClasse years; GiorniNellaClasse
    ''' returns the leftover days.
    ''' </summary>
    Public Function MesiNellaClasse() As Integer
        MesiNellaClasse = (GiorniPassati() - (AnniNellaClasse * 360)) \ 30

    End Function

    Public Function GiorniNellaClasse() As Integer
        GiorniNellaClasse = GiorniPassati() - (AnniNellaClasse * 360) - (MesiNellaClasse() * 30)

    End Function

    ''' <summary>
    ''' Adds the assigned class number to the years in class, treating each class as one year of
    ''' role seniority.
    ''' </summary>
    Public Function AnniruoloMansioneSuccessiva() As Integer
        AnniruoloMansioneSuccessiva = AnniNellaClasse + ClasseAssegnataNuovaMansione
    End Function

    ''' <summary>
    ''' Rounds GiorniMancanti to months as the seniority totals do and adds them to DataCalcolo: 480
    ''' days give 16 months, 490 give 16 (remainder 10), 496 give 17.
    ''' </summary>
    Public Function DataProssimoCambio() As Date
        Dim Mesi As Integer
        Mesi = GiorniMancanti() \ 30
        If GiorniMancanti() Mod 30 > 15 Then
            Mesi = Mesi + 1
        End If
        ' DateAdd by month keeps the day of the month where it exists and otherwise clamps to the
        ' last day of the target month.
        DataProssimoCambio = DateAdd("m", Mesi, DataCalcolo)
    End Function


    ''' <summary>
    ''' Role seniority recognised in the new role: days served in the class plus 360 days per
    ''' assigned class.
    ''' </summary>
    Public Function GiorniTotaliAssegnatiMansSucc() As Integer
        GiorniTotaliAssegnatiMansSucc = GiorniPassati() + ClasseAssegnataNuovaMansione * 360

    End Function

    ''' <summary>
    ''' This and the next two functions split that total on the 360/30 calendar, e.g. 1000 days give
    ''' 2 years, (1000 − 720) \ 30 = 9 months and 1000 − 720 − 270 = 10 days.
    ''' </summary>
    Public Function AnniRuoloAssegnatiMansSucc() As Integer
        AnniRuoloAssegnatiMansSucc = GiorniTotaliAssegnatiMansSucc() \ 360

    End Function

    Public Function MesiRuoloAssegnatiMansSucc() As Integer
        MesiRuoloAssegnatiMansSucc = (GiorniTotaliAssegnatiMansSucc() - (AnniRuoloAssegnatiMansSucc() * 360)) \ 30

    End Function

    Public Function GiorniRuoloAssegnatiMansSucc() As Integer
        GiorniRuoloAssegnatiMansSucc = GiorniTotaliAssegnatiMansSucc() - (AnniRuoloAssegnatiMansSucc() * 360) -
                                 (MesiRuoloAssegnatiMansSucc() * 30)
    End Function

    ''' <summary>
    ''' Declared without a type, so it returns Object; the value equals _GiorniTotaliGiur_Econ but
    ''' is recomputed from the properties rather than read from the cached field.
    ''' </summary>
    Public Function GiorniTotali()
        Dim giorniGideciti As Integer
        Dim giorniEcon As Integer

        giorniGideciti = (AnniGiuridici() * 360) + (MesiGiuridici() * 30) + (GiorniGiuridici)
        giorniEcon = (AnniEconomici() * 360) + (MesiEconomici() * 30) + (GiorniEconomici)
        GiorniTotali = giorniGideciti + giorniEcon

    End Function

    ''' <summary>
    ''' Validates the inputs in a fixed order and stops at the first failure, then locates the old
    ''' role's pay class and loads the stipends the public functions use; returns True only when
    ''' every step succeeds.
    ''' </summary>
    Private Function CalcolaTemporizzazione() As Boolean

        Dim max_mesi As Integer
        Dim Mesi As Integer
        Dim data_varstipendio As Date


        Dim classe As Integer
        Dim giorni As Integer
        Dim mesi1 As Integer
        Dim mese As Integer
        Dim giorno As Integer
        Dim gruppo As Integer
        Dim Datascatto As Date
        Dim rsparti As DataView
        Dim ClassePrecedente As Integer
        Dim liv As Integer
        Dim Tot As Integer
        Dim Ang As Integer

        On Error GoTo err_frmCalcoloTemporizzazione
        Dim StipendioMaturato As Decimal
        Dim StipIniziale As Decimal
        Dim DiffStipendio As Decimal
        Dim StipMaturatoSucc As Decimal
        Dim DataStipendi As Date
        Dim Ordine As String
        Dim Filtro As String
        Dim Righe As DataRow()
        Dim livello As Integer
        Dim StipClasseSucc As Decimal
        Dim ClasseSuccessiva As Integer
        Dim DiffStip As Decimal
        Dim GiorniClasse As Integer
        Dim GiorniPassatiClasse As Integer
        Dim GiorniMancantiClasse As Integer
        Dim AnniClasse As Integer
        Dim MesiClasse As Integer
        Dim GiorniInClasse As Integer
        Dim AnnoClasse As Integer

        Dim AnniFunzIniz As Integer
        Dim MesiFunzIniz As Integer
        Dim GiorniFunzIniz As Integer
        Dim classedaassegnare As Integer
        Dim ClasseNuova As Integer

        '20/03/2015 possono essere anni, mesi e giorni di anzianità economica
        'con stessa impostazione viene ottenuto per quella giuridica
        Mesi = AnniGiuridici * 12 + Mesi

        'CALCOLA SE L'ANZIANITA' E' =0
        If (_GiorniTotaliGiur_Econ) <= 0 Then
            ' These checks read the cached totals, which is why every setter calls
            ' CalcolaGiornitotali first.
            DatoErrore = "L'anzianità  uguale zero"
            Return False

        End If

        'CALCOLA SE L'ANZIANITA' GIURIDICA E' =0
        If (_GiorniTotaliGiuridici) <= 0 Then
            DatoErrore = "L'anzianità giuridica uguale zero"
            Return False

        End If

        'l'anzianità giuridica non può essere inferiore a quella economicia
        If _GiorniTotaliGiuridici < _GiorniTotaliEconomici Then
            ' Legal seniority must be at least the economic one, compared as 360-day day counts.
            DatoErrore = "L'anzianità giuridica non può essere inferiore a quella economicia"
            Return False

        End If

        'verifica diversità mansioni
        If _MansioneVecchia = _MansioneNuova Then
            ' Also catches two unset roles, since both default to ValoreErrato.
            DatoErrore = "Errore: le Mansioni devono essere diverse"
            Return False

        End If

        'verifica data calcolo non precedente al 09/09/1984

        If _DataCalcolo < DateSerial(1984, 9, 9) Or _DataCalcolo > DateSerial(2050, 1, 1) Then
            ' Accepted dates run from 9 September 1984 through 1 January 2050, both ends included.
            DatoErrore = "Errore: la data di calcolo sembra errata"
            Return False
        End If

        ' The change from role 7 to role 8 is rejected explicitly as having no timing.
        If _MansioneVecchia = 7 And _MansioneNuova = 8 Then
            DatoErrore = "Il cambio da media a secondaria non prevede temporizzazione"
            Return False
        End If

        'inserisce nell'anno successivo 15/11/2014
        '05/03/2014
        If _GiorniGiuridici > 15 Then
            ' Legal months: Mesi started at zero, so it is years × 12, plus one when the leftover
            ' days exceed 15.
            Mesi = Mesi + 1
        End If

        ' Economic months built the same way: years × 12, plus one for more than 15 leftover days.
        Ang = AnniEconomici * 12 + Ang

        '05/03/2014
        If _GiorniEconomici > 15 Then
            Ang = Ang + 1
        End If

        max_mesi = Mesi + Ang

        Tot = max_mesi * 30
        giorni = Ang * 30
        'verificato
        'CALCOLA I GIORNI IN FUNZIONE DI ANNI MESI E GIORNI
        'ANCHE SOTTO I 30 GIORNI

        mesi1 = AnniFunzione * 12 + MesiFunzione
        If GiorniFunzione > 15 Then
            mesi1 = mesi1 + 1
        End If

        ' Works on the calculation date and the old and new role codes; ClasseNuova starts at 0
        ' before being passed to the pre-1996 routine.
        data_varstipendio = _DataCalcolo
        ClassePrecedente = _MansioneVecchia
        classedaassegnare = _MansioneNuova
        ClasseNuova = 0

        ' Before 31 December 1995 the class comes from CalcolaPosizStipGiorni, otherwise from the
        ' return value of ClasseStipendioGiorni; both receive the combined and economic day totals
        ' and the old role.
        If data_varstipendio < #12/31/1995# Then
            'no scatto al gg
            Call VbInquadramenti.CalcolaPosizStipGiorni(_DataCalcolo, _GiorniTotaliGiur_Econ, _GiorniTotaliEconomici, _MansioneVecchia, classe, ClasseNuova, AnniFunzIniz, MesiFunzIniz, GiorniFunzIniz, Datascatto, liv)
        Else
            classe = VbInquadramenti.ClasseStipendioGiorni(_DataCalcolo, _GiorniTotaliGiur_Econ, _GiorniTotaliEconomici, _MansioneVecchia, gruppo, mese, giorno, "")
        End If
        'posizione stipendi mansione appena cambiata
        'potrebbe essere sbagliata perchè dovrei vedere la posizione prima del cambio di mansione(o prima)
        ClasseVecchiaMansione = classe

        ' Matured stipend at the reached class and starting stipend at class 0 of the old role,
        ' both at the calculation date; their difference is the increment carried into the new
        ' role.
        StipMaturatoMansPrecedente = VBLeggeImporti.ImpStipendi(classe, ClassePrecedente, data_varstipendio)
        StipInizialeMansPrecedente = VBLeggeImporti.ImpStipendi(0, ClassePrecedente, data_varstipendio)

        StipendioMaturato = VBLeggeImporti.ImpStipendi(classe, ClassePrecedente, data_varstipendio)
        StipIniziale = VBLeggeImporti.ImpStipendi(0, ClassePrecedente, data_varstipendio)
        DiffStipendio = StipendioMaturato - StipIniziale

        ' Starting stipend of the new role at class 0; adding DiffStipendio gives
        ' StipMaturatoSucc, the same value StipMaturatoMansSuccessiva returns.
        StipInizialeMansSuccessiva = VBLeggeImporti.ImpStipendi(0, classedaassegnare, data_varstipendio)         'SERVIREBBE ANCHE LO STIPENDIO DELLA PRIMA CLASSE

        StipIniziale = VBLeggeImporti.ImpStipendi(0, classedaassegnare, data_varstipendio)      '2012-11-08
        StipMaturatoSucc = StipIniziale + DiffStipendio

        DataStipendi = data_varstipendio
        Ordine = "DataInizio ASC"
        ' The date is written as M/dd/yyyy with the invariant culture because DataTable
        ' expressions read #...# date literals in that form regardless of the machine locale.
        Filtro = "DataInizio <= #" & data_varstipendio.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        ' Ascending order makes the last row the most recent stipend-table start date not after
        ' the calculation date; with no such row the method returns False without setting
        ' DatoErrore.
        Righe = VbAvvioPensione.DsStipendi.Tables("QDateStipendi").Select(Filtro, Ordine)
        If Righe.Length <= 0 Then
            Return False
        End If
        DataStipendi = CDate(Righe.Last()("DataInizio"))
        livello = VBLeggeImporti.LivelloStipendio(classedaassegnare)
        ' Requires stipend rows for the new role's level at that start date; if there are none, a
        ' message is shown and the calculation fails.
        rsparti = New DataView(VbAvvioPensione.DsStipendi.Tables("Stipendi"))
        rsparti.RowFilter = Nothing
        rsparti.RowFilter = "livello = " & livello & " and DataInizio = #" & DataStipendi.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        rsparti.Sort = "Anno"
        If rsparti.Count = 0 Then
            VBGenerali.MsgBar("ERRORE nel calcolo della temporizzazione", 0)
            Return False
        End If

        StipClasseSucc = 0 'non la legge
        ' Publishes the values the public functions read: assigned class, next class, the assigned
        ' class's stipend (the new role's starting stipend) and the next class's stipend.
        ClasseAssegnataNuovaMansione = ClasseNuova
        ClasseSuccessivaNuovamansione = ClasseSuccessiva
        StipClasseAssegnataMansSuccessiva = StipIniziale
        StipSupClasseSuccMansSuccessiva = StipClasseSucc
        'ddifferenza stipendio tra classe assegnata e classe succesiva
        DiffStip = StipClasseSucc - StipIniziale
        DiffStip = StipMaturatoSucc - StipIniziale

        ' Class span in days, one 360-day year per class step; the following lines split the days
        ' served into years, months and days and round the remaining days to months as
        ' DataProssimoCambio does.
        GiorniClasse = (ClasseSuccessiva - ClasseNuova) * 360

        'ADPERSONAM=DIFFERENZA TRA IL DATSCAT E NORM 2020/10/09 PER NUOVA MANSIONE
        DiffStip = StipMaturatoSucc - StipIniziale

        'giorni effettivamente passati 
        GiorniPassatiClasse = CInt((StipMaturatoSucc - StipIniziale) * GiorniClasse / (StipClasseSucc - StipIniziale))
        'giorni mancanti alla classe suessiva            
        GiorniMancantiClasse = GiorniClasse - GiorniPassatiClasse
        AnniClasse = GiorniPassatiClasse \ 360
        'giorni equivalenti trascorsi nella nuova clasdse inquadrata (mese 30gg anno 360gg)
        MesiClasse = (GiorniPassatiClasse - (AnniClasse * 360)) \ 30
        'giorni equivalenti trascorsi nella nuova clasdse inquadrata (mese 30gg anno 360gg)
        GiorniInClasse = GiorniPassatiClasse - (AnniClasse * 360) - (MesiClasse * 30)
        'anni di annzianità nella nuova classe di cambioNormativo
        AnnoClasse = AnniClasse + ClasseNuova

        'prossimo cambio dopo tanto tempo
        gruppo = GiorniMancantiClasse \ 30
        If (GiorniMancantiClasse Mod 30) > 15 Then
            gruppo = gruppo + 1
        End If

        ' Returning here keeps the normal path out of the error handler placed below it.
        Return True

' After the error has been shown the function returns False.
err_frmCalcoloTemporizzazione:
        ' Any runtime error after On Error GoTo lands here; the error is shown and the run counts
        ' as failed.
        Select Case Err
            Case Else
                VBGenerali.ShowError()
                Return False
        End Select

    End Function

End Class
