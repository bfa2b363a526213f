''' <summary>
''' Computes a school staff member's initial career placement from immission dates, mansione code,
''' pre-role and military service, counting time in 360-day years and 30-day months. The setters of
''' the Friend input properties store a value and, unless EffettuaRicalcolo is False, rerun
''' CalcolaInquadramentoIniziale, so several inputs can be set with False and the calculation run
''' once at the end. CalcolaInquadramentoIniziale resets the outputs to the DataErrata and
''' ValoreErrato sentinels, splits pre-role days into giuridici and economici, and validates the
''' inputs. It then resolves the conferma in ruolo date, totals role, pre-role and maggiorazione
''' days, and assigns a salary class through CalcolaPosizStipGiorni for conferme up to 1995 or
''' CalcolaClasseDopo95 afterwards. Results stay in the Friend fields and read-only properties, and
''' InquadramentoInizialeEffettuato is True only when the whole path completes.
''' </summary>
Public Class ClsInquadramentoIniziale
    ''' <summary>
    ''' Copied into the Stato argument at the start of CalcolaPosizStipGiorni, where a True value
    ''' becomes -1 under VB Boolean-to-Integer conversion, and from there passed to DividiGiorni and
    ''' FasciaStipendio.
    ''' </summary>
    Friend FlagAnno2013 As Boolean = False
    Friend TabellaMansione As DataTable

    ''' <summary>
    ''' Sentinel meaning "no date": the setters raise any earlier date to it, and the calculation
    ''' treats values at or below it as missing.
    ''' </summary>
    Friend DataErrata As Date = DateSerial(1900, 1, 1)
    Friend DataErrata_S As String = DataErrata.ToShortDateString
    ''' <summary>
    ''' Sentinel for numeric outputs; AzzeraValori writes it into the year, month and day breakdowns
    ''' so a run that stops early leaves recognisable values instead of results from the previous
    ''' inputs.
    ''' </summary>
    Friend ValoreErrato As Integer = -2000

    ''' <summary>
    ''' Last error text, replaced by the validation and derivation steps and exposed with a prefix
    ''' through DatoErrore.
    ''' </summary>
    Private _DatoErrore As String = "Calcolo Inquadramento Iniziale: "

    Private _DataImmissioneEconomica As Date = DataErrata
    ''' <summary>
    ''' The string is converted to a Date; an unparseable string raises an exception that is caught
    ''' and becomes DataErrata. CalcDiffDate receives the class-level Anni, Mesi, Giorni fields, not
    ''' the same-named locals in CalcolaInquadramentoIniziale. Pass EffettuaRicalcolo = False when
    ''' setting several inputs in a row to avoid rerunning the whole calculation after each one.
    ''' </summary>
    Friend Property DataImmissioneEconomica(Optional EffettuaRicalcolo As Boolean = True) As String
        Set(value As String)
            Try
                _DataImmissioneEconomica = value
            Catch ex As Exception
                _DataImmissioneEconomica = DataErrata
            End Try
            ' Earlier dates are clamped to the sentinel and skip the date difference, so
            ' afterwards they look the same as an unset value.
            If _DataImmissioneEconomica < DataErrata Then
                _DataImmissioneEconomica = DataErrata
            Else
                CalcDiffDate(_DataImmissioneGiuridica, _DataImmissioneEconomica, Anni, Mesi, Giorni, False)
            End If
            If EffettuaRicalcolo Then CalcolaInquadramentoIniziale()

        End Set
        Get
            Return _DataImmissioneEconomica.ToShortDateString
        End Get
    End Property


    Private _DataImmissioneGiuridica As Date = DataErrata
    ''' <summary>
    ''' Same conversion, clamping and recalculation rules as DataImmissioneEconomica; this is the
    ''' date Controlla_Esattezza_Dati requires to be later than DataErrata.
    ''' </summary>
    Friend Property DataImmissioneGiuridica(Optional EffettuaRicalcolo As Boolean = True) As String
        Set(value As String)
            Try
                _DataImmissioneGiuridica = value
            Catch ex As Exception
                _DataImmissioneGiuridica = DataErrata
            End Try
            If _DataImmissioneGiuridica < DataErrata Then
                _DataImmissioneGiuridica = DataErrata
            Else
                CalcDiffDate(_DataImmissioneGiuridica, _DataImmissioneEconomica, Anni, Mesi, Giorni, False)
            End If
            If EffettuaRicalcolo Then CalcolaInquadramentoIniziale()

        End Set
        Get
            Return _DataImmissioneGiuridica.ToShortDateString
        End Get
    End Property


    Private _DataConfermaInRuoloInserita As Date = DataErrata
    ''' <summary>
    ''' A value above DataErrata here overrides the conferma date that TrovaDataConfermainRuolo
    ''' would otherwise derive from the economic immission date.
    ''' </summary>
    Friend Property DataConfermaInRuoloInserita(Optional EffettuaRicalcolo As Boolean = True) As String
        Set(value As String)
            Try
                _DataConfermaInRuoloInserita = value
            Catch ex As Exception
                _DataConfermaInRuoloInserita = DataErrata
            End Try
            If _DataConfermaInRuoloInserita < DataErrata Then _DataConfermaInRuoloInserita = DataErrata
            If EffettuaRicalcolo Then CalcolaInquadramentoIniziale()
        End Set
        Get
            Return _DataConfermaInRuoloInserita.ToShortDateString
        End Get
    End Property

    Private _CodiceMansione As Integer = ValoreErrato
    ''' <summary>
    ''' Setting the code hands it, together with _NomeMansione, to DatiMansione, and NomeMansione
    ''' later returns that field; codes outside the accepted ranges are only rejected when the
    ''' calculation runs.
    ''' </summary>
    Friend Property CodiceMansione(Optional EffettuaRicalcolo As Boolean = True) As Integer
        Get
            Return _CodiceMansione
        End Get
        Set(value As Integer)
            _CodiceMansione = value
            Call DatiMansione(_CodiceMansione, _NomeMansione, "", "")
            If EffettuaRicalcolo Then CalcolaInquadramentoIniziale()
        End Set
    End Property

    Private _AnniPreruolo As Integer = 0
    ''' <summary>
    ''' Pre-role and military components are stored raw; CalcolaGiorni_Preruolo converts them to
    ''' days on every run, using 30-day months and 360-day years.
    ''' </summary>
    Friend Property AnniPreruolo(Optional EffettuaRicalcolo As Boolean = True) As Integer
        Get
            Return _AnniPreruolo
        End Get
        Set(value As Integer)
            _AnniPreruolo = value
            If EffettuaRicalcolo Then CalcolaInquadramentoIniziale()
        End Set
    End Property


    Private _MesiPreruolo As Integer = 0
    Friend Property MesiPreruolo(Optional EffettuaRicalcolo As Boolean = True) As Integer
        Get
            Return _MesiPreruolo
        End Get
        Set(value As Integer)
            _MesiPreruolo = value
            If EffettuaRicalcolo Then CalcolaInquadramentoIniziale()
        End Set
    End Property


    Private _GiorniPreruolo As Integer = 0
    Friend Property GiorniPreruolo(Optional EffettuaRicalcolo As Boolean = True) As Integer
        Get
            Return _GiorniPreruolo
        End Get
        Set(value As Integer)
            _GiorniPreruolo = value
            If EffettuaRicalcolo Then CalcolaInquadramentoIniziale()
        End Set
    End Property

    Private _AnniMaggiorazione As Integer = 0
    ''' <summary>
    ''' Each maggiorazione year adds 360 days to both the total count and the giuridici count in
    ''' CalcolaInquadramentoIniziale.
    ''' </summary>
    Friend Property AnniMaggiorazione(Optional EffettuaRicalcolo As Boolean = True) As Integer
        Get
            Return _AnniMaggiorazione
        End Get
        Set(value As Integer)
            _AnniMaggiorazione = value
            If EffettuaRicalcolo Then CalcolaInquadramentoIniziale()
        End Set
    End Property


    Private _AnniMilitare As Integer = 0
    Friend Property AnniMilitare(Optional EffettuaRicalcolo As Boolean = True) As Integer
        Get
            Return _AnniMilitare
        End Get
        Set(value As Integer)
            _AnniMilitare = value
            If EffettuaRicalcolo Then CalcolaInquadramentoIniziale()
        End Set
    End Property

    Private _MesiMilitare As Integer = 0
    Friend Property MesiMilitare(Optional EffettuaRicalcolo As Boolean = True) As Integer
        Get
            Return _MesiMilitare
        End Get
        Set(value As Integer)
            _MesiMilitare = value
            If EffettuaRicalcolo Then CalcolaInquadramentoIniziale()
        End Set
    End Property

    Private _GiorniMilitare As Integer = 0
    Friend Property GiorniMilitare(Optional EffettuaRicalcolo As Boolean = True) As Integer
        Get
            Return _GiorniMilitare
        End Get
        Set(value As Integer)
            _GiorniMilitare = value
            If EffettuaRicalcolo Then CalcolaInquadramentoIniziale()
        End Set
    End Property


    Private _TipoMansione As String = ""
    Private _NomeMansione As String = ""

    Private _CkCalcoloMetodoCassazione As Boolean = False
    ''' <summary>
    ''' Unlike the other inputs, EffettuaRicalcolo defaults to False here, so setting the flag alone
    ''' does not recompute. When True, all pre-role days count as giuridici, no economic days remain
    ''' and no recovery date is computed.
    ''' </summary>
    Friend Property CkCalcoloMetodoCassazione(Optional EffettuaRicalcolo As Boolean = False) As Boolean
        Get
            Return _CkCalcoloMetodoCassazione
        End Get
        Set(value As Boolean)
            _CkCalcoloMetodoCassazione = value
            If EffettuaRicalcolo Then CalcolaInquadramentoIniziale()

        End Set
    End Property

    Private _DataConfermaInRuoloCalcolata As Date = DataErrata

    ''' <summary>
    ''' Conferma date actually used by the last run: either the inserted one or the derived one.
    ''' </summary>
    Private _DataConfermaInRuolo As Date = DataErrata
    ''' <summary>
    ''' The pre-role and military totals are recomputed by CalcolaGiorni_Preruolo on each run; the
    ''' role and conferma totals are filled only after validation passes.
    ''' </summary>
    Private _GiorniTotPreruolo As Integer = 0
    Private _GiorniTotMilitare As Integer = 0
    Private _GiorniTotPreruoloGiuridici As Integer = 0
    Private _GiorniTotPreruoloEconomici As Integer = 0
    Private _GiorniTotRuolo As Integer = 0
    Private _GiorniTotConfermaRuolo As Integer = 0
    Private _GiorniTotGiuridiciConfermaRuolo As Integer = 0
    Private _GiorniTotEconomiciConfermaRuolo As Integer = 0

    Private _InquadramentoInizialeEffettuato As Boolean = False
    ''' <summary>
    ''' True only when CalcolaInquadramentoIniziale reaches its end without returning early or
    ''' catching an exception in its outer block.
    ''' </summary>
    Public ReadOnly Property InquadramentoInizialeEffettuato As Boolean
        Get
            Return _InquadramentoInizialeEffettuato
        End Get
    End Property

    Public ReadOnly Property D_DataImmissioneGiuridica As Date
        Get
            Return _DataImmissioneGiuridica
        End Get
    End Property

    Public ReadOnly Property D_DataImmissioneEconomica As Date
        Get
            Return _DataImmissioneEconomica
        End Get
    End Property

    Public ReadOnly Property D_DataConfermaInRuoloInserita As Date
        Get
            Return _DataConfermaInRuoloInserita
        End Get
    End Property

    Public ReadOnly Property D_CodiceMansione As Integer
        Get
            Return _CodiceMansione
        End Get
    End Property


    ''' <summary>
    ''' Not cached: when no date was inserted, the derived date is recomputed from the economic
    ''' immission date and the mansione on every read.
    ''' </summary>
    Public ReadOnly Property DataConfermainruolo As Date
        Get
            If D_DataConfermaInRuoloInserita > DataErrata Then
                Return _DataConfermaInRuoloInserita
            Else
                Return TrovaDataConfermainRuolo()
            End If
        End Get
    End Property


    Public ReadOnly Property DataCambioClasseDopoConferma As Date
        Get
            Return _DataCambioClasseDopoConferma
        End Get

    End Property

    Public ReadOnly Property GiorniTotaliPreruolo As Integer
        Get
            Return _GiorniTotPreruolo
        End Get
    End Property

    Public ReadOnly Property GiorniTotaliMilitare As Integer
        Get
            Return _GiorniTotMilitare
        End Get
    End Property

    ''' <summary>
    ''' Role days (military included) plus the giuridici share of pre-role; maggiorazione years are
    ''' not part of this sum.
    ''' </summary>
    Public ReadOnly Property GiorniTotGiuridici As Integer
        Get
            Return _GiorniTotRuolo + _GiorniTotPreruoloGiuridici
        End Get
    End Property

    Public ReadOnly Property GiorniTotConfermaRuolo As Integer
        Get
            Return _GiorniTotConfermaRuolo
        End Get
    End Property

    Public ReadOnly Property GiorniTotEconomiciConfermaRuolo As Integer
        Get
            Return _GiorniTotEconomiciConfermaRuolo
        End Get
    End Property


    Public ReadOnly Property NomeMansione As String
        Get
            Return _NomeMansione
        End Get

    End Property

    Friend ReadOnly Property DatoErrore As String
        Get
            ' Prefixes the stored message, which starts as "Calcolo Inquadramento Iniziale: "
            ' until a check replaces it.
            Return "Dati Anagrafe: " & _DatoErrore
        End Get
    End Property

    ''' <summary>
    ''' Loose pre-role days are rounded to whole 30-day months before the months and years are
    ''' added. For example, 47 days gives 47 \ 30 = 1 with remainder 17 &gt; 15, so 60 days, while
    ''' 45 days keeps remainder 15 and gives 30. Adding 2 years and 3 months to 47 days yields 60 +
    ''' 90 + 720 = 870.
    ''' </summary>
    Private Sub CalcolaGiorni_Preruolo(Optional FlagCassazone As Boolean = False)

        ' Military time is not rounded, unlike pre-role days: 1 year 2 months 5 days gives 5 + 60
        ' + 360 = 425.
        _GiorniTotMilitare = _GiorniMilitare + (_MesiMilitare * 30) + (_AnniMilitare * 360)


        _GiorniTotPreruolo = _GiorniPreruolo

        'controllo sui giorni preruolo 
        Dim Gio As Integer = _GiorniTotPreruolo \ 30
        If (_GiorniTotPreruolo Mod 30) > 15 Then Gio += 1

        _GiorniTotPreruolo = Gio * 30

        _GiorniTotPreruolo += (_MesiPreruolo * 30) + (_AnniPreruolo * 360)

        ' Dividipreruolo fills the giuridici and economici shares; a negative economic share is
        ' then floored at zero.
        Dividipreruolo(_GiorniTotPreruolo, _GiorniTotPreruoloGiuridici, _GiorniTotPreruoloEconomici)

        If _GiorniTotPreruoloEconomici < 0 Then _GiorniTotPreruoloEconomici = 0


        ' When ControllaAnzianitaGiuridica returns True for the giuridici share, the whole
        ' pre-role becomes giuridico and nothing stays economic; the cassazione flag below forces
        ' the same outcome.
        If ControllaAnzianitaGiuridica(_CodiceMansione, _GiorniTotPreruoloGiuridici, #1/1/1900#) Then
            _GiorniTotPreruoloGiuridici = _GiorniTotPreruolo
            _GiorniTotPreruoloEconomici = 0
        End If


        'supero Cassazioni Contratto 2001 
        If _CkCalcoloMetodoCassazione Then
            _GiorniTotPreruoloGiuridici = _GiorniTotPreruolo
            _GiorniTotPreruoloEconomici = 0
        End If

        ' Splits both shares into the Friend year, month and day fields that callers read,
        ' replacing the ValoreErrato values set by AzzeraValori.
        DividiGiorni(_GiorniTotPreruoloGiuridici, AnniPreRuoloGiur, MesiPreRuoloGiur, GiorniPreRuoloGiur, 0)
        DividiGiorni(_GiorniTotPreruoloEconomici, AnniPreRuoloEcon, MesiPreRuoloEcon, GiorniPreRuoloEcon, 0)


    End Sub

    ''' <summary>
    ''' Checks run in Select Case order, so the first matching case wins. Codes 30 and 31 get the
    ''' "questa mansione" message even though they also exceed 26, while 27 to 29 and anything above
    ''' 31 are reported as wrong. Code 12 passes only with a giuridica immission from 1 September
    ''' 2000. Every failure stores its reason in _DatoErrore and returns False.
    ''' </summary>
    Private Function Controlla_Esattezza_Dati() As Boolean

        Select Case _CodiceMansione
            Case Is <= 0
                _DatoErrore = "La Mansione sembra errata"
                Controlla_Esattezza_Dati = False
                Exit Function

            Case 12 'dsga 
                If D_DataImmissioneGiuridica < DateSerial(2000, 9, 1) Then
                    _DatoErrore = "Nessun Inquadramento iniziale per i DSGA prima del 2000"
                    Controlla_Esattezza_Dati = False
                    Exit Function
                End If
            Case 13, 14, 30, 31
                _DatoErrore = "Nessun Inquadramento iniziale per questa  mansione"
                Controlla_Esattezza_Dati = False
                Exit Function
            Case Is > 26
                _DatoErrore = "La Mansione sembra errata"
                Controlla_Esattezza_Dati = False
                Exit Function
        End Select

        If _DataImmissioneGiuridica <= DataErrata Then
            _DatoErrore = "La Data di immissione giuridica sembra errata"
            Controlla_Esattezza_Dati = False
            Exit Function
        End If

        Return True

    End Function

    ''' <summary>
    ''' Order matters here. Outputs are reset first. Pre-role days are split before validation, so
    ''' those breakdowns exist even when validation fails. The class assignment comes last because
    ''' it consumes the totals built above. The function returns False on any early exit.
    ''' </summary>
    Friend Function CalcolaInquadramentoIniziale() As Boolean

        _InquadramentoInizialeEffettuato = False

        Call AzzeraValori()

        If _CkCalcoloMetodoCassazione Then
            'calcolo giorni preruolo in caso di cassazioni 2000 
            CalcolaGiorni_Preruolo(True)
        Else
            'giorni preruolo giuridici e economici
            CalcolaGiorni_Preruolo()
        End If

        ' The specific reason set by Controlla_Esattezza_Dati is replaced by this generic message.
        If Not Controlla_Esattezza_Dati() Then
            _DatoErrore = "Inquadramento iniziale non effettuato"
            Return _InquadramentoInizialeEffettuato
        End If

        Try


            Dim idKeyMansione As Integer = _CodiceMansione

            ' An inserted conferma date wins; otherwise one is derived. A derived DataErrata, from
            ' a missing economic date or a caught exception, stops the run.
            If _DataConfermaInRuoloInserita <= DataErrata Then
                _DataConfermaInRuolo = TrovaDataConfermainRuolo()
            Else
                _DataConfermaInRuolo = _DataConfermaInRuoloInserita
            End If

            If _DataConfermaInRuolo = DataErrata Then
                _DatoErrore = "Necessario indicare la data di conferma in ruolo"
                Return False
            End If

            ' Bounds the rounded pre-role total. A value outside 0 to 45000 shows a modal box and
            ' aborts without setting any error text.
            If _GiorniTotPreruolo < 0 Or _GiorniTotPreruolo > 45000 Then
                MsgBox("Possibili errori nel preruolo", MsgBoxStyle.Critical, "Attenzione")
                Return False
            End If

            ' DataInizioAnnoScolastico maps the conferma date to the first day of its school year.
            Dim _DataInizioAnno As Date = DataInizioAnnoScolastico(_DataConfermaInRuolo)

            'giorni ruolo 
            Dim GiorniDiffRuolo As Long = DateDiff(DateInterval.Day, _DataConfermaInRuolo, _DataInizioAnno)

            Dim _DataConfermainruolo_Local As Date = _DataConfermaInRuolo

            Dim Anni As Integer = 0
            Dim Mesi As Integer = 0
            Dim Giorni As Integer = 0

            ' These locals shadow the class-level Anni, Mesi, Giorni fields; CalcDiffDate measures
            ' the span from giuridica immission to conferma.
            CalcDiffDate(_DataImmissioneGiuridica, _DataConfermaInRuolo, Anni, Mesi, Giorni, False)

            ' 2013 is left out of the months of service. Which correction applies depends on where
            ' the two dates fall relative to 2013. For example, immission in September 2013 with
            ' confirmation in September 2014 and a gap of 1 year 0 months gives Mesi = 0 - (12 -
            ' 8) = -4, so 360 - 120 = 240 days.
            If _DataImmissioneGiuridica.Year = 2013 Then
                Mesi = Mesi - (12 - (_DataConfermaInRuolo.Month - 1))
            ElseIf _DataConfermaInRuolo.Year = 2013 Then
                Mesi = Mesi - (_DataImmissioneGiuridica.Month - 1)
            ElseIf _DataImmissioneGiuridica.Year < 2013 And _DataConfermaInRuolo.Year > 2013 Then
                Mesi = Mesi - 12
            End If
            ' Uses 360-day years and 30-day months, matching the pre-role and military counts.
            Dim GiorniCalc As Integer = (Anni * 360) + (Mesi * 30) + Giorni

            ' Any leftover day rounds the total up to the next multiple of 30. For example, 1 year
            ' 2 months 5 days is 425; 425 Mod 30 = 5, so 25 more days give 450.
            If Giorni > 0 Then
                If _TipoMansione = "DOC" Then
                    GiorniCalc += 30 - (GiorniCalc Mod 30)

                Else
                    GiorniCalc += 30 - (GiorniCalc Mod 30)
                End If
            End If
            ' Military service is added to role time, not to pre-role time.
            _GiorniTotRuolo = GiorniCalc + _GiorniTotMilitare

            'giorni ruolo
            DividiGiorni(_GiorniTotRuolo, AnniRuolo, MesiRuolo, GiorniRuolo, 0)


            'giorni sia giuridici che economici 
            Dim GiorniComplessivi As Integer = _GiorniTotRuolo + _GiorniTotPreruoloGiuridici

            'serve solo in caso di giorni preruolo maggiori di 1440
            'caso in cui si debba iocaltare data di conferma in ruolo 
            _GiorniTotConfermaRuolo = _GiorniTotRuolo + _GiorniTotPreruolo
            ' The total counts the whole pre-role, while GiorniComplessivi counts only its
            ' giuridici share, and both receive the maggiorazione. Example: role 720 days and
            ' pre-role 2000 days, of which 1700 giuridici, with 1 maggiorazione year, gives a
            ' total of 720 + 2000 + 360 = 3080 and giuridici 720 + 1700 + 360 = 2780.
            _GiorniTotConfermaRuolo += _AnniMaggiorazione * 360

            'tot giorni giuridici
            GiorniComplessivi += _AnniMaggiorazione * 360


            If Not _CkCalcoloMetodoCassazione Then
                'se i giorni complessivi sono minori dei giorni richiesti per il completamento 
                'dell'anzianita il complessivo giorni lo si pone  pari a i totali complessivi 
                'dei giorni cui togliamo i giorni preruolo che non sono da compreendere nell'anzianita'
                'giuridica 
                If GiorniComplessivi >= GiorniCompletaAnzianita(idKeyMansione) Then
                    ' GiorniCompletaAnzianita returns -2000 when no recovery years are configured,
                    ' so for such codes any non-negative total takes this branch and leaves no
                    ' economic days.
                    GiorniComplessivi = _GiorniTotConfermaRuolo
                End If

                ' Economic days are whatever the total holds beyond the giuridici count: with the
                ' example above, 3080 - 2780 = 300, or 0 once the threshold has been reached.
                _GiorniTotEconomiciConfermaRuolo = _GiorniTotConfermaRuolo - GiorniComplessivi

                ' The conferma date goes in the DataImGiuridica parameter, so the recovery date is
                ' measured from conferma. GiorniTotaliPreruolo, the rounded pre-role total,
                ' decides the 1440-day cut inside.
                DataRecuperoAnzianita = TrovaDataRecuperoAnzianita(_DataConfermainruolo_Local, idKeyMansione, _GiorniTotConfermaRuolo, _
                                                                   GiorniComplessivi, Me.GiorniTotaliPreruolo)
            Else
                ' Under the cassazione method everything is giuridico, with no economic days and
                ' no recovery date.
                GiorniComplessivi = _GiorniTotConfermaRuolo
                _GiorniTotEconomiciConfermaRuolo = 0
                DataRecuperoAnzianita = DataErrata
            End If

            ' Fills the Friend total and giuridici breakdowns from the two day counts.
            DividiGiorni(_GiorniTotConfermaRuolo, AnniTotaleConfermaRuolo, MesiTotaleConfermaRuolo, GiorniTotaleConfermaRuolo, 0)
            DividiGiorni(GiorniComplessivi, AnniGiuridiciConfermaRuolo, MesiGiuridiciConfermaRuolo, GiorniGiuridiciConfermaRuolo, 0)

            'ricostruzione di carriera + scatti riconosciuti
            Dim GiorniEconomici As Integer = 0

            ' The salary class method depends on the conferma date. Before 1981, only a -1 marker
            ' and a label are stored. Up to 31 December 1995, CalcolaPosizStipGiorni is used.
            ' Later dates go to CalcolaClasseDopo95.
            If _DataConfermainruolo_Local < DateSerial(1981, 1, 1) Then
                'messaggio di errore in caso di data conferma in ruolo indicata
                ' minore di Gennaio del 1981 
                NomeClasseAssegnataRicostruzione = "Anteriore 1981"
                ClasseAssegnataRicostruzione = -1
            ElseIf _DataConfermainruolo_Local <= #12/31/1995# Then
                ' The economic days and MesiMancEcon are passed ByRef, so CalcolaPosizStipGiorni
                ' can zero _GiorniTotEconomiciConfermaRuolo and sets MesiMancEcon through its
                ' MesiMancGiur parameter.
                CalcolaPosizStipGiorni(_DataConfermainruolo_Local, _GiorniTotConfermaRuolo, _GiorniTotEconomiciConfermaRuolo, _
                                       _CodiceMansione,
                        ClasseAssegnataRicostruzione, NomeClasseAssegnataRicostruzione, Scatti, MesiMancTot, MesiMancEcon, _DataCambioClasseDopoConferma, Me.DatoErrore, 0)
            Else
                'Mansione dal 1995 al 2021 

                Try
                    ' Returns the first year of the assigned band, and the local GiorniEconomici
                    ' receives the years already spent in that band. An exception here is shown
                    ' through ShowError, and the run still finishes as done.
                    ClasseAssegnataRicostruzione = CalcolaClasseDopo95(_DataConfermainruolo_Local, _GiorniTotConfermaRuolo, _GiorniTotEconomiciConfermaRuolo,
                                     _CodiceMansione, MesiMancTot, GiorniEconomici, _DataCambioClasseDopoConferma, ClasseSuccessiva, NomeClasseAssegnataRicostruzione)

                Catch ex As Exception
                    ShowError()
                End Try

            End If
        Catch ex As Exception
            ' Any other exception is reported and leaves InquadramentoInizialeEffettuato False.
            MostraErrore(ex, "Calcolo ricostruzione Carriera", "")
            Return False

        End Try

        _InquadramentoInizialeEffettuato = True
        Return _InquadramentoInizialeEffettuato
    End Function

    ''' <summary>
    ''' The first 1440 days (four 360-day years) count in full and the rest at two thirds: 2160 days
    ''' give 1440 + 720 * 2 / 3 = 1920. The division yields a Double that is rounded on assignment,
    ''' so 1441 gives 1440.67 and becomes 1441. Under the cassazione method every day counts.
    ''' </summary>
    Public Sub ValutaPeriodoPreruolo(GiorniPreruolo As Integer, ByRef GiorniGiuridici As Integer)

        If Not _CkCalcoloMetodoCassazione Then
            If GiorniPreruolo <= 1440 Then
                GiorniGiuridici = GiorniPreruolo
            Else
                GiorniGiuridici = 1440 + (((GiorniPreruolo - 1440) * 2) / 3)
            End If
        Else
            GiorniGiuridici = GiorniPreruolo
        End If


    End Sub


    Sub New()

    End Sub

    ''' <summary>
    ''' Converts the recovery years for the mansione into 360-day days, so 16 years gives 5760. A
    ''' non-positive count returns -2000, so comparisons against it pass for any non-negative total.
    ''' </summary>
    Public Function GiorniCompletaAnzianita(Mansione As Integer) As Integer

        'numero di giorni per completare l'anzianita giuridica pari all'importo dell'assegno alimentare 
        Dim Y As Integer = AnniRecuperoAnzianitaGiuridica(Mansione)
        If Y > 0 Then Return Y * 360
        Return -2000
    End Function
    ''' <summary>
    ''' Returns DataErrata when the cassazione method is on, when pre-role is at most 1440 days, or
    ''' when the computed date falls before the start date. It returns the start date unchanged when
    ''' the giuridici days already exceed the threshold. Otherwise it moves forward by the threshold
    ''' in months minus the months already held, with more than 15 leftover days counted as a whole
    ''' month.
    ''' </summary>
    Friend Function TrovaDataRecuperoAnzianita(DataImGiuridica As Date, Mansione As Integer,
                                             GiorniTotali As Integer, GiorniGiuridici As Integer, GiorniPreruolo As Integer) As Date


        Dim ControlloAnzianita As Integer = 0


        ' CkRecupero_Giuridico, True by default, chooses whether the months already held come from
        ' giuridici or total days; the threshold test below always uses giuridici.
        If CkRecupero_Giuridico Then
            ControlloAnzianita = GiorniGiuridici
        Else
            ControlloAnzianita = GiorniTotali
        End If


        If _CkCalcoloMetodoCassazione Then
            Return DataErrata
        End If


        If GiorniPreruolo <= 1440 Then
            Return DataErrata
        End If

        Dim GiorniControlloAnzianita As Integer = GiorniRecuperoAnzianitaGiuridica(Mansione)

        If GiorniGiuridici > GiorniControlloAnzianita Then
            Return DataImGiuridica
        End If


        ' Example: a 5760-day threshold is 192 months. If DividiGiorni splits the measured days
        ' into 11 years 1 month 20 days, the 20 leftover days count as an extra month, so 134
        ' months are held and the date moves 58 months.
        Dim Mesi As Integer = GiorniControlloAnzianita \ 30

        Dim AnniGiuridici As Integer = 0
        Dim MesiGiuridici As Integer = 0
        Dim giorniGiuridici1 As Integer = 0

        DividiGiorni(ControlloAnzianita, AnniGiuridici, MesiGiuridici, giorniGiuridici1, 0)

        If giorniGiuridici1 > 15 Then MesiGiuridici += 1

        Dim DataCalcoloAnnoScolastico As Date = DataImGiuridica.AddMonths(Mesi - (AnniGiuridici * 12 + MesiGiuridici))

        If DataCalcoloAnnoScolastico < DataImGiuridica Then
            Return DataErrata
        End If

        ' DataControllo starts from the same offset and is then shifted around 2013.
        Dim DataControllo As Date = DataImGiuridica.AddMonths(Mesi - (AnniGiuridici * 12 + MesiGiuridici))

        ' For a start before 2013, a result in 2014 or later gains one year, and a result inside
        ' 2013 gains Month - 1 months; for example, 1 June 2013 moves 5 months to 1 November 2013.
        ' For a start inside 2013, the shift is 11 - Month months, so a result in April moves 7
        ' months. Starts on 1 January 2013, or from 31 December 2013 on, get no shift.
        If DataImGiuridica < #1/1/2013# Then
            If DataControllo >= #1/1/2014# Then
                DataControllo = DataControllo.AddYears(1)
            ElseIf DataControllo > #1/1/2013# And
                DataControllo < #12/31/2013# Then
                Dim xMese As Integer = DataControllo.Month
                DataControllo = DataControllo.AddMonths(xMese - 1)
            End If
        ElseIf DataImGiuridica > #1/1/2013# And
                DataImGiuridica < #12/31/2013# Then
            Dim xMese As Integer = 12 - DataControllo.Month
            DataControllo = DataControllo.AddMonths(xMese - 1)
        End If

        Return DataControllo
    End Function


    ''' <summary>
    ''' Measures the months already held from GiorniGiuridici only, with no CkRecupero_Giuridico
    ''' choice and no 2013 shift. For the listed codes, fixed thresholds replace the looked-up
    ''' value: 7200, 6480, 5760 and 8640 days are 20, 18, 16 and 24 years of 360 days. Codes 10, 11,
    ''' 12, 13, 14 and 16 get 0, so any positive giuridici count returns the start date. Other codes
    ''' show a message and keep the value from GiorniRecuperoAnzianitaGiuridica.
    ''' </summary>
    Friend Function TrovaDataRecuperoAnzianita_RiferimentoGiuridico(DataImGiuridica As Date, Mansione As Integer,
                                            GiorniTotali As Integer, GiorniGiuridici As Integer, GiorniPreruolo As Integer) As Date

        If _CkCalcoloMetodoCassazione Then
            Return DataErrata
        End If

        If GiorniPreruolo <= 1440 Then
            Return DataErrata
        End If


        Dim GiorniControlloAnzianita As Integer = GiorniRecuperoAnzianitaGiuridica(Mansione)

        Select Case Mansione
            Case 1, 2, 17, 18, 19, 20, 21, 23
                GiorniControlloAnzianita = 7200
            Case 3, 4, 5, 6, 7, 25
                GiorniControlloAnzianita = 6480
            Case 8, 26, 27
                GiorniControlloAnzianita = 5760
            Case 9
                GiorniControlloAnzianita = 8640
            Case 10, 11, 12, 13, 14, 16
                GiorniControlloAnzianita = 0

            Case Else
                MsgBox("Codice Mansione Errato " & Mansione.ToString, MsgBoxStyle.Critical, "Attenzione")
        End Select


        If GiorniGiuridici > GiorniControlloAnzianita Then
            Return DataImGiuridica
        End If


        Dim Mesi As Integer = GiorniControlloAnzianita \ 30

        Dim AnniGiuridici As Integer = 0
        Dim MesiGiuridici As Integer = 0
        Dim giorniGiuridici1 As Integer = 0

        DividiGiorni(GiorniGiuridici, AnniGiuridici, MesiGiuridici, giorniGiuridici1, 0)

        If giorniGiuridici1 > 15 Then MesiGiuridici += 1

        Dim DataControlloAnnoScolastico As Date = DataImGiuridica.AddMonths(Mesi - (AnniGiuridici * 12 + MesiGiuridici))

        If DataControlloAnnoScolastico < DataImGiuridica Then
            Return DataErrata
        End If

        Dim DataControllo As Date = DataImGiuridica.AddMonths(Mesi - (AnniGiuridici * 12 + MesiGiuridici))

        Return DataControllo
    End Function

    ''' <summary>
    ''' Follows the same checks, threshold table and arithmetic as
    ''' TrovaDataRecuperoAnzianita_RiferimentoGiuridico, measuring the months already held from
    ''' GiorniGiuridici.
    ''' </summary>
    Friend Function TrovaDataRecuperoAnzianita_RiferimentoTotale(DataImGiuridica As Date, Mansione As Integer,
                                            GiorniTotali As Integer, GiorniGiuridici As Integer, GiorniPreruolo As Integer) As Date

        If _CkCalcoloMetodoCassazione Then
            Return DataErrata
        End If

        If GiorniPreruolo <= 1440 Then
            Return DataErrata
        End If

        Dim GiorniControlloAnzianita As Integer = GiorniRecuperoAnzianitaGiuridica(Mansione)

        Select Case Mansione
            Case 1, 2, 17, 18, 19, 20, 21, 23
                GiorniControlloAnzianita = 7200
            Case 3, 4, 5, 6, 7, 25
                GiorniControlloAnzianita = 6480
            Case 8, 26, 27
                GiorniControlloAnzianita = 5760
            Case 9
                GiorniControlloAnzianita = 8640
            Case 10, 11, 12, 13, 14, 16
                GiorniControlloAnzianita = 0

            Case Else
                MsgBox("Codice Mansione Errato " & Mansione.ToString, MsgBoxStyle.Critical, "Attenzione")
        End Select

        If GiorniGiuridici > GiorniControlloAnzianita Then
            Return DataImGiuridica
        End If


        Dim Mesi As Integer = GiorniControlloAnzianita \ 30

        Dim AnniGiuridici As Integer = 0
        Dim MesiGiuridici As Integer = 0
        Dim giorniGiuridici1 As Integer = 0

        DividiGiorni(GiorniGiuridici, AnniGiuridici, MesiGiuridici, giorniGiuridici1, 0)

        If giorniGiuridici1 > 15 Then MesiGiuridici += 1

        Dim DataControlloAnnoScolastico As Date = DataImGiuridica.AddMonths(Mesi - (AnniGiuridici * 12 + MesiGiuridici))

        If DataControlloAnnoScolastico < DataImGiuridica Then
            Return DataErrata
        End If

        Dim DataControllo As Date = DataImGiuridica.AddMonths(Mesi - (AnniGiuridici * 12 + MesiGiuridici))


        Return DataControllo
    End Function


    ''' <summary>
    ''' Assigns the salary class for conferme from 1980 to 1995. A later date, or economic days
    ''' exceeding the total, is reported through MsgBar; an earlier date is reported through a
    ''' message box. FasciaStipendio gives the class reached by the giuridici days. When economic
    ''' days exist, it is asked again for the total days, and the function returns the earlier of
    ''' the two next-class dates plus the row distance between the two classes as Scatti.
    ''' </summary>
    Friend Function CalcolaPosizStipGiorni(DataCalcolo As Date, GiorniTotali As Integer,
            ByRef GiorniEconomici As Integer, Mansione As Integer, ByRef AnnoClasseAssegnata As Integer,
            ByRef ClasseAssegnata As String, ByRef Scatti As Integer, ByRef MesiMancTot As Integer,
            ByRef MesiMancGiur As Integer, ByRef DataProssima As Date,
            MessaggioErrore As String, Optional Stato As Integer = 0) As Boolean

        ' Stato is ByVal, so this change and the final reset stay local; a True flag becomes -1.
        Stato = FlagAnno2013
        Scatti = 0
        If DataCalcolo > #12/31/1995# Then
            Dim MessLoc As String = "Attenzione la posizione stipendiale presenta degli errori DataCalcolo > Fine 95"
            Dim TipoMsg As Short = 0
            Call MsgBar(MessLoc, TipoMsg)
            Return False
        ElseIf DataCalcolo < DateValue("01 /01/1980") Then
            MsgBox("La data di conferma in ruolo è precedente al 01/01/1981", MsgBoxStyle.Critical, "Attenzione")
            Return False
        End If


        If GiorniEconomici > GiorniTotali Then
            Dim MessLoc As String = "Attenzione la posizione stipendiale presenta degli errori"
            Dim TipoMsg As Short = 0
            Call MsgBar(MessLoc, TipoMsg)
            Return False
        End If

        Dim livello As Integer
        livello = LivelloStipendio(Mansione)
        ' Levels 31 and 41 are folded into 30 and 40 before they filter the Stipendi table.
        If livello = 31 Then
            livello = 30
        ElseIf livello = 41 Then
            livello = 40
        End If

        Dim giorniGiur As Integer = GiorniTotali - GiorniEconomici

        If GiorniEconomici > 0 Then
            ' As in CalcolaGiorni_Preruolo, ControllaAnzianitaGiuridica can make every day
            ' giuridico; GiorniEconomici is ByRef here, so the caller's economic total is zeroed
            ' too.
            If ControllaAnzianitaGiuridica(Mansione, GiorniTotali - GiorniEconomici, #1/1/1900#) Then
                giorniGiur = GiorniTotali
                GiorniEconomici = 0
            End If
        End If


        Dim AnniTotali As Integer = 0
        Dim AnniGiur As Integer = 0
        Dim AnniEco As Integer = 0

        Dim AnniClasseControllo As Integer = 0
        Dim MesiClasseControllo As Integer = 0
        Dim GiorniClasseControllo As Integer = 0

        Dim MesiTotali As Integer = 0
        Dim MesiGiur As Integer = 0
        Dim mesieco As Integer = 0

        Dim GiorniTotali_Calc As Integer = 0
        Dim GiorniEconomici_calc As Integer = 0

        Dim DataInizio As Date
        'dividiamo i giorni in anni mesi e giorni
        DividiGiorni(GiorniTotali, AnniTotali, MesiTotali, GiorniTotali_Calc, Stato)
        DividiGiorni(giorniGiur, AnniGiur, MesiGiur, GiorniEconomici_calc, Stato)
        DividiGiorni(GiorniEconomici, AnniEco, mesieco, GiorniEconomici_calc, Stato)


        FasciaStipendio(DataCalcolo, Mansione, giorniGiur, AnniClasseControllo, MesiClasseControllo, GiorniClasseControllo,
                        Stato, ClasseAssegnata, DataInizio)

        AnnoClasseAssegnata = AnniClasseControllo

        ' Example: if FasciaStipendio returns 9 in GiorniClasseControllo and the giuridici days
        ' are 6 years 4 months, then (9 - 6) * 12 - 4 = 32 months remain.
        MesiMancGiur = (GiorniClasseControllo - AnniGiur) * 12 - MesiGiur


        'trovo la data prossima classe
        Dim xDataProssima As Date = DataCalcolo.AddMonths(MesiMancGiur)

        'se non ci sono mesi di anzianita economica la classe++ e' quella giuridica
        If GiorniTotali = giorniGiur Then
            ' With no economic days, the class carries a "/0" suffix and MsgBar is called with an
            ' empty message. A negative count is set to 0 only when the class property
            ' CodiceMansione, not the Mansione argument, is 24; otherwise a box warns, but the
            ' function still returns True.
            ClasseAssegnata += "/0"
            MesiMancTot = MesiMancGiur
            DataProssima = xDataProssima
            AnnoClasseAssegnata = AnniClasseControllo
            Scatti = 0
            Dim MessaggioLoc As String = ""
            Dim TipoMsg As Short = 0
            Call MsgBar(MessaggioLoc, TipoMsg)

            If MesiMancTot < 0 And CodiceMansione = 24 Then MesiMancTot = 0
            If MesiMancTot < 0 Then
                MsgBox("Valore Negativo", MsgBoxStyle.Critical, "Attenzione")
            End If
            Return True
        End If

        'calcolo l'anno e la classe successive
        Dim AnniClasseControllo1 As Integer = 0
        Dim MesiClasseControllo1 As Integer = 0
        Dim GiorniClasseControllo1 As Integer = 0

        FasciaStipendio(DataCalcolo, Mansione, GiorniTotali, AnniClasseControllo1, MesiClasseControllo1, GiorniClasseControllo1,
                        Stato, "", Nothing)

        ' Applies the same formula to the total days; the next class date is the earlier of the
        ' giuridici projection and the total projection.
        MesiMancTot = (GiorniClasseControllo1 - AnniTotali) * 12 - MesiTotali
        If MesiMancTot < 0 And CodiceMansione = 24 Then MesiMancTot = 0
        If MesiMancTot < 0 Then
            MsgBox("Valore Negativo", MsgBoxStyle.Critical, "CalcolaPosizStipGiorni")
        End If

        Dim d1 As Date = DataCalcolo.AddMonths(MesiMancGiur)
        Dim d2 As Date = DataCalcolo.AddMonths(MesiMancTot)
        If d1 < d2 Then
            DataProssima = d1
        Else
            DataProssima = d2
        End If

        Scatti = 0
        ' Dates in a DataView RowFilter need # delimiters and invariant month/day order, hence the
        ' fixed format. The filter and the Anno sort remain on the shared DefaultView after this
        ' call.
        Dim Sel As String = "livello =" & livello & " and datainizio = #" & DataInizio.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        DsStipendi.Tables("Stipendi").DefaultView.RowFilter = Sel
        DsStipendi.Tables("Stipendi").DefaultView.Sort = "Anno"

        ' Find returns the row index in the sorted view, or -1 when no row has that Anno. Scatti
        ' is the distance between the giuridici class row and the total class row: indexes 3 and 5
        ' give 2, appended as "/2".
        Dim Ap As Integer = DsStipendi.Tables("Stipendi").DefaultView.Find(AnniClasseControllo)
        Dim Ad As Integer = DsStipendi.Tables("Stipendi").DefaultView.Find(AnniClasseControllo1)
        Scatti = Ad - Ap

        ClasseAssegnata += "/" & Scatti.ToString.Trim

        Stato = 0
        Return True
    End Function

    ''' <summary>
    ''' Assigns the salary class for conferme after 1995 using the bands from TrovaClasseDopo95.
    ''' Days become months, with any partial total month counted in full and partial economic months
    ''' dropped. The giuridici months give the years of service, which select the band. Returns the
    ''' band's first year, or 0 for dates before 31 December 1995.
    ''' </summary>
    Friend Function CalcolaClasseDopo95(DataCalcolo As Date, GiorniTotali As Integer, GiorniEconomici As Integer,
                                     CodiceMansione As Integer, ByRef _MesiMancanti As Integer,
                                     ByRef _AnniFattiNellaClasse As Integer,
                                     ByRef DataProssima As Date, ByRef _ClasseSuccessiva As Integer, Optional ByRef _NomeClasse As String = "") As Integer
        Dim Mese As Integer = 0
        CalcolaClasseDopo95 = 0


        If DataCalcolo < #12/31/1995# Then
            Exit Function
        End If

        'se la data e' 31/07 dell'anno di conferma in ruolo, l'anno scolastico per la ricostruzione di
        'carriera deve essere ancora iniziato e quindi non si sottrae
        'nessun giorno 
        If DataCalcolo <> #12/31/1995# Then
            Mese = DataCalcolo.Month - 1
        End If

        ' When ControllaAnzianitaGiuridica returns True, every day counts as giuridico;
        ' GiorniEconomici is ByVal here, so the caller's value is unchanged.
        If ControllaAnzianitaGiuridica(CodiceMansione, GiorniTotali - GiorniEconomici, DataCalcolo) Then
            GiorniEconomici = 0
        End If

        'trasformo in mesi i giorni Complessivi
        Dim MesiTotale As Integer = GiorniTotali \ 30
        ' Example: 1000 total days and 100 economic days give 34 total months (33, plus one for
        ' the 10 leftover days) and 3 economic months, so 31 giuridici months, which is 2 years
        ' and 7 months.
        If GiorniTotali Mod 30 > 0 Then MesiTotale += 1

        Dim GiorniEco As Integer = GiorniEconomici \ 30

        '*** AGO 2010
        'memorizzo i mesi giuridici per eventuale utilizzo carriera tabella 6 ata 
        Dim _MesiGiuridici As Integer = MesiTotale - GiorniEco

        'trasformo in anni i mesi trovati e mi saranno utili per trovare la classe
        Dim AnniStipendio As Integer = _MesiGiuridici \ 12

        'trovo i mesi residui dal computo anni che mi serviranno per  per controllare la fascia 
        'proprio a ridosso della data di passaggio, trovare cioe quella giusta. 
        '***
        _MesiGiuridici = _MesiGiuridici Mod 12

        'trovare la fascia di tipo risultante a meta' dell'anno 
        'e piu' esattamente dopo Luglio 
        If DataCalcolo = #12/31/1995#.AddDays(1) Then
            ' Reached only for a calculation date of 1 January 1996: six or more leftover months
            ' round up to a whole year, and the leftover is cleared in both cases.
            If _MesiGiuridici >= 6 Then
                AnniStipendio += 1
                _MesiGiuridici = 0
            End If
            _MesiGiuridici = 0
        End If

        'trovo la classe giuridica 
        'devo passare il preruolo 
        Dim AnnoRif As Integer = 0
        Dim AnnoSucc As Integer = 0
        TrovaClasseDopo95(DataCalcolo, AnniStipendio, _NomeClasse, AnnoRif, AnnoSucc)

        _ClasseSuccessiva = AnnoSucc

        'trovo gli anni fatti nella classe
        _AnniFattiNellaClasse = AnniStipendio - AnnoRif


        'calcolo i mesi mancanti alla classe successiva 
        _MesiMancanti = (AnnoSucc * 12) - (((_AnniFattiNellaClasse + AnnoRif) * 12) + _MesiGiuridici)
        If _MesiMancanti < 0 Then _MesiMancanti = 0

        DataProssima = DataCalcolo.AddMonths(_MesiMancanti)

        Return AnnoRif

    End Function

    ''' <summary>
    ''' Maps years of service to a band, the band's first year, and the first year of the next band.
    ''' From 1 September 2011, the first two bands merge into 0-8. Negative years return False and
    ''' leave the ByRef outputs as they came in.
    ''' </summary>
    Private Function TrovaClasseDopo95(DataCalcolo As Date, AnniStipendio As Integer, ByRef Classe As String, ByRef AnnoRif As Integer, ByRef AnnoSuc As Integer) As Boolean
        'anno 2011 Cambio delle fasce economiche 
        If DataCalcolo < DateSerial(2011, 9, 1) Then
            Select Case AnniStipendio
                Case 0 To 2
                    Classe = "0-2"
                    AnnoRif = 0
                    AnnoSuc = 3

                Case 3 To 8
                    Classe = "3-8"
                    AnnoRif = 3
                    AnnoSuc = 9

                Case 9 To 14
                    Classe = "9-14"
                    AnnoRif = 9
                    AnnoSuc = 15

                Case 15 To 20
                    Classe = "15-20"
                    AnnoRif = 15
                    AnnoSuc = 21

                Case 21 To 27
                    Classe = "21-27"
                    AnnoRif = 21
                    AnnoSuc = 28

                Case 28 To 34
                    Classe = "28-34"
                    AnnoRif = 28
                    AnnoSuc = 35

                Case Is > 34
                    Classe = "da 35"
                    AnnoRif = 35
                    AnnoSuc = 100

                Case Else
                    Return False
            End Select
        Else
            Select Case AnniStipendio
                Case 0 To 8
                    Classe = "0-8"
                    AnnoRif = 0
                    AnnoSuc = 9

                Case 9 To 14
                    Classe = "9-14"
                    AnnoRif = 9
                    AnnoSuc = 15

                Case 15 To 20
                    Classe = "15-20"
                    AnnoRif = 15
                    AnnoSuc = 21

                Case 21 To 27
                    Classe = "21-27"
                    AnnoRif = 21
                    AnnoSuc = 28

                Case 28 To 34
                    Classe = "28-34"
                    AnnoRif = 28
                    AnnoSuc = 35

                Case Is > 34
                    Classe = "da 35"
                    AnnoRif = 35
                    AnnoSuc = 100

                Case Else
                    Return False
            End Select
        End If

        Return True
    End Function


    ''' <summary>
    ''' Derives conferma from the economic immission date: a day after the 15th moves to the next
    ''' month, the date snaps to the first of the month, and a mansione-dependent number of months
    ''' is added. For example, 20 September 2010 with code 2 becomes 1 October 2010 plus 4 months,
    ''' which is 1 February 2011. A December date past the 15th gives month 13, which DateSerial
    ''' rolls into January of the next year. Unlisted codes show a message and return that
    ''' first-of-month date. Exceptions store their text in _DatoErrore and return DataErrata.
    ''' </summary>
    Private Function TrovaDataConfermainRuolo() As Date
        Try
            If _DataImmissioneEconomica <= DataErrata Then
                Return DataErrata
            End If

            'mi ricavo anno e mese della data immissione in ruolo 
            Dim MeseConfermainRuolo As Integer = _DataImmissioneEconomica.Month
            Dim AnnoConfermainRuolo As Integer = _DataImmissioneEconomica.Year
            Dim GiornoConferma = _DataImmissioneEconomica.Day

            'se e' maggiore della meta' del mese, la conferma la si considera nel mese successimo 
            If GiornoConferma > 15 Then
                MeseConfermainRuolo += 1
            End If

            Dim _DataConfermaInRuolo As Date = DateSerial(AnnoConfermainRuolo, MeseConfermainRuolo, 1)

            Dim Periodo_ As Integer = 0

            Select Case _CodiceMansione
                Case 4 To 9, 25, 26, 27
                    Periodo_ = 12
                Case 1, 23
                    Periodo_ = 2
                Case 2, 3, 17, 18, 19, 20, 21 'amministrativo , coordinatore amministrativo
                    Periodo_ = 4
                Case 10, 11, 12, 13
                    'dirigente scolastico , da Aagiuntoo dirigente scolastico di ruolo
                    Periodo_ = 12
                Case Else
                    MsgBox("Codice Mansione Errato " & _CodiceMansione.ToString, MsgBoxStyle.Critical, "Attenzione")
                    Periodo_ = 0
            End Select

            Return DateAdd("m", Periodo_, _DataConfermaInRuolo)
        Catch ex As Exception
            _DatoErrore = ex.ToString

            Return DataErrata
        End Try
    End Function

    ''' <summary>
    ''' January to August belong to the school year that began in the previous calendar year: 15
    ''' March 1990 gives year 1989 and 1 September 1989. Select Case takes the first matching range,
    ''' so 10 September 1975 falls in the first range and starts on 1 October. Dates after
    ''' DataErrata but before 1 October 1950 match no range and are returned unchanged.
    ''' </summary>
    Private Function DataInizioAnnoScolastico(DataCorrente As Date) As Date
        'DataCorrente e' la data di Conferma in ruolo ricostruita
        Dim DataInizioAnno As Date = DataCorrente
        Dim AnnoRicostud As Integer
        If DataCorrente.Month < 9 And DataCorrente.Month >= 1 Then
            'E' l'inizio dell'anno scol successivo 
            AnnoRicostud = DataCorrente.Year - 1
        Else
            AnnoRicostud = DataCorrente.Year
        End If
        Dim Data As Date = DataCorrente
        Select Case Data
            Case Is <= DataErrata
                Return DataErrata


            Case #10/1/1950# To #9/10/1975#
                DataInizioAnno = DateSerial(AnnoRicostud, 10, 1)
            Case #9/10/1975# To #8/31/1986#
                DataInizioAnno = DateSerial(AnnoRicostud, 9, 10)
            Case Is >= #9/1/1986#
                DataInizioAnno = DateSerial(AnnoRicostud, 9, 1)
        End Select

        Return DataInizioAnno
    End Function

    ''' <summary>
    ''' Resets the outputs to their sentinels at the start of each calculation, so most outputs of a
    ''' run that stops early show sentinels rather than earlier results. _GiorniTotRuolo and the
    ''' pre-role and military totals are not touched here.
    ''' </summary>
    Private Sub AzzeraValori()
        AnniPreRuoloGiur = ValoreErrato
        MesiPreRuoloGiur = ValoreErrato
        GiorniPreRuoloGiur = ValoreErrato

        AnniPreRuoloEcon = ValoreErrato
        MesiPreRuoloEcon = ValoreErrato
        GiorniPreRuoloEcon = ValoreErrato

        AnniRuolo = ValoreErrato
        MesiRuolo = ValoreErrato
        GiorniRuolo = ValoreErrato

        AnniTotaleConfermaRuolo = ValoreErrato
        MesiTotaleConfermaRuolo = ValoreErrato
        GiorniTotaleConfermaRuolo = ValoreErrato

        AnniGiuridiciConfermaRuolo = ValoreErrato
        MesiGiuridiciConfermaRuolo = ValoreErrato
        GiorniGiuridiciConfermaRuolo = ValoreErrato


        DataRecuperoAnzianita = DataErrata

        _GiorniTotConfermaRuolo = 0
        _GiorniTotEconomiciConfermaRuolo = 0
        _GiorniTotGiuridiciConfermaRuolo = 0

        ClasseAssegnataRicostruzione = ValoreErrato
        NomeClasseAssegnataRicostruzione = ""
        AnniAssegnatiRicostruzione = ValoreErrato
        _DataCambioClasseDopoConferma = DataErrata

        _DataConfermaInRuoloCalcolata = DataErrata
        ClasseSuccessiva = ValoreErrato
        Scatti = 0

        MesiMancTot = ValoreErrato
        MesiMancEcon = ValoreErrato
        AnniNellaClasse = 0

        ImpAdpersonam = 0

        _InquadramentoInizialeEffettuato = False


    End Sub

    ''' <summary>
    ''' Year, month and day breakdowns written through DividiGiorni during the calculation;
    ''' ValoreErrato in them means the step that fills them did not run.
    ''' </summary>
    Friend AnniPreRuoloGiur As Integer = 0
    Friend MesiPreRuoloGiur As Integer = 0
    Friend GiorniPreRuoloGiur As Integer = 0

    Friend AnniPreRuoloEcon As Integer = 0
    Friend MesiPreRuoloEcon As Integer = 0
    Friend GiorniPreRuoloEcon As Integer = 0

    Friend AnniRuolo As Integer = 0
    Friend MesiRuolo As Integer = 0
    Friend GiorniRuolo As Integer = 0

    Friend AnniTotaleConfermaRuolo As Integer = 0
    Friend MesiTotaleConfermaRuolo As Integer = 0
    Friend GiorniTotaleConfermaRuolo As Integer = 0

    Friend AnniGiuridiciConfermaRuolo As Integer = 0
    Friend MesiGiuridiciConfermaRuolo As Integer = 0
    Friend GiorniGiuridiciConfermaRuolo As Integer = 0

    ''' <summary>
    ''' DataErrata when no recovery applies, including under the cassazione method and when pre-role
    ''' is at most 1440 days.
    ''' </summary>
    Friend DataRecuperoAnzianita As Date = DataErrata
    ''' <summary>
    ''' Read by TrovaDataRecuperoAnzianita to choose between giuridici days (True) and total days as
    ''' the months already held.
    ''' </summary>
    Friend CkRecupero_Giuridico As Boolean = True

    ''' <summary>
    ''' Class result: -1 for conferme before 1981, the band's first year after 1995, or the value
    ''' CalcolaPosizStipGiorni assigns up to 1995.
    ''' </summary>
    Friend ClasseAssegnataRicostruzione As Integer = 0
    Friend NomeClasseAssegnataRicostruzione As String = ""
    Friend AnniAssegnatiRicostruzione As Integer = 0
    Private _DataCambioClasseDopoConferma As Date = DataErrata

    Friend AnniNellaClasse As Integer = 0
    Friend ClasseSuccessiva As Integer = 0
    Friend Scatti As Integer = 0
    Friend MesiMancTot As Integer = 0
    Friend MesiMancEcon As Integer = 0
    Friend ImpAdpersonam As Decimal = 0

    ''' <summary>
    ''' Receive the gap between giuridica and economic immission from the date setters.
    ''' </summary>
    Private Anni As Integer = 0
    Private Mesi As Integer = 0
    Private Giorni As Integer = 0


End Class
