''' <summary>
''' Holds one employee's personal data and pension options on top of ClsDatiFormAnagrafe, and passes
''' some of it on to other objects as it is set. Setting CodiceMansione looks up the job name, then
''' goes through CodiceMansioneImmissione, which passes the code to C_Carriera unless the code turns
''' on FlagUsaEmolumenti. CodiceDipende and CkPartTimeP are copied the same way into C_Carriera and
''' C_Pensione_CalcoliDatiUtili. Several getters work out their result from the mode flags and
''' base-class dates instead of returning the stored field: the TFS/TFR dates follow
''' TipoCalcoloTFS_TFR, and the reversibility code follows FlagPensioneReversibilita. DatiIniziali
''' fills in default values for a new calculation.
''' </summary>
Public Class ClsAnagrafe
    Inherits ClsDatiFormAnagrafe
    Private Const _DataErrata As Date = #1/1/1900#
    Private _DatoErrore As String = "Classe Anagrafe: "
    Private _TipoCalcoloEspero As Integer = 0
    Private _MesiPreruolo As Integer = 0
    Private _AnniPreruolo As Integer = 0
    Private _GiorniPreruolo As Integer = 0
    Private _MesiMilitare As Integer = 0
    Private _AnniMilitare As Integer = 0
    Private _GiorniMilitare As Integer = 0
    Private _MesiFunzione As Integer = 0
    Private _Motivazione As Integer = -1
    Private _TipoCalcoloTFS_TFR As Integer = 0 ' 0= calcola da ImmissioneGiuridica
    Private _OpzioneTuttoContributivo As Boolean = False
    Private _OpzioneQuota103 As Boolean = False
    Private _NumeroFigliOpzioneDonna2023 As Integer = 0
    Private _DataInizioContributivo As Date = DataErrata
    Private _DataCalcoloTFS As Date = DataErrata
    Private _DataInizioTFR As Date = DataErrata
    Private _CodiceDipende As String = "NESSUNO"
    Private _CodiceMansioneImmissione As Integer = -1
    Private _CodiceMansione As Integer = -1
    Private _CodiceTipoPensione As String = "Ant" ' Pensione Anticipata
    Private _NomeTipoPensione As String = "Anticipata" ' Pensione Anticipata
    Private _CkPartTime As Boolean = True
    Private _FlagPensioneReversibilita As Boolean = False
    Private _CodiceTipoReversibilita As String = ""
    ''' <summary>
    ''' Read once from the base-class DataPensione when the object is created; it does not follow
    ''' later changes to the pension year or month.
    ''' </summary>
    Friend DataCalcoloPensione As Date = DataPensione
    Friend DataCalcolo As Date = Date.Now
    Friend TipoPensione As String = "R"
    Friend NoMinimo As Boolean = False
    Friend OrfanoGuerra As Boolean = False
    Friend MesiConvenzionaliBuon As Short = 0
    Friend DataInizioUsoEmolumenti As Date = #1/1/1900#
    Friend NomeMansione As String
    Friend FlagUsaEmolumenti As Boolean = False
    Friend Flag18_Contributivo As Boolean = True

    Friend DatoIndennita As String = ""
    Friend BeneficiariReversibilita As String = ""
    Friend PercentualeReversibilita As String = ""

    Friend Property CodiceDipende() As String
        Get
            Return _CodiceDipende
        End Get
        Set(ByVal Value As String)
            _CodiceDipende = Value
            ' Keeps the career object's code in step, so the career always works with the same
            ' dependent code as the personal data.
            C_Carriera.CodiceDipende = _CodiceDipende
        End Set
    End Property
    Friend Property CodiceMansioneImmissione(Optional ByVal EffettuaRicalcolo As Boolean = True) As Integer
        Get
            Return _CodiceMansioneImmissione
        End Get
        Set(ByVal Value As Integer)
            _CodiceMansioneImmissione = Value
            ' Codes 13, 14, 30, 31 and 32 only set FlagUsaEmolumenti and leave the property at
            ' once, so C_Carriera keeps its previous job code for them; any other code clears the
            ' flag and is passed to the career with the caller's recalculation choice.
            Select Case Value
                Case 13, 14, 30, 31, 32
                    FlagUsaEmolumenti = True
                    Exit Property
            End Select

            FlagUsaEmolumenti = False
            C_Carriera.CodiceMansione(EffettuaRicalcolo) = _CodiceMansioneImmissione
        End Set
    End Property
    ''' <summary>
    ''' The job code of the personal data (the job combo of FrmAnagrafe), also passed on to the
    ''' career through CodiceMansioneImmissione.
    ''' </summary>
    Friend Property CodiceMansione(Optional ByVal EffettuaRicalcolo As Boolean = True) As Integer
        Get
            Return _CodiceMansione
        End Get
        Set(ByVal Value As Integer)
            ' The name is looked up before the code is passed to the career, so NomeMansione is
            ' current even when CodiceMansioneImmissione exits early for an emolument code.
            _CodiceMansione = Value
            NomeMansione = TrovaNomeMansione(Value)
            CodiceMansioneImmissione(EffettuaRicalcolo) = Value
        End Set
    End Property
    Friend Property CodiceTipoPensione() As String
        Get
            Return _CodiceTipoPensione
        End Get
        Set(ByVal Value As String)
            _CodiceTipoPensione = Value
        End Set
    End Property
    Friend Property DataInizioTFR() As Date
        Get
            ' In mode 0 the TFR start is the legal hiring date, but only from 1 Jan 2001 on;
            ' earlier hirings get the 1 Jan 1900 marker. In mode 1 the stored date is returned. A
            ' negative mode, which the setter does not clamp, also gives the marker.
            If _TipoCalcoloTFS_TFR = 0 Then
                If DataImmissioneGiuridica >= DateSerial(2001, 1, 1) Then
                    Return DataImmissioneGiuridica
                Else
                    Return #1/1/1900#
                End If
            Else
                If TipoCalcoloTFS_TFR >= 1 Then
                    Return _DataInizioTFR
                Else
                    Return #1/1/1900#
                End If
            End If
        End Get
        Set(ByVal Value As Date)
            _DataInizioTFR = CType(Value, Date)
        End Set
    End Property
    Friend Property DataCalcoloTFS() As Date
        Get
            ' Mode 0 returns the date work ended only if it is on or after 1 Jan 2001, otherwise
            ' it falls through to the midnight literal (Date.MinValue). Any other mode returns the
            ' day before the TFR start, e.g. a TFR start of 1 Mar 2005 gives 28 Feb 2005.
            Select Case _TipoCalcoloTFS_TFR
                Case 0
                    If DataCessazioneLavoro >= DateSerial(2001, 1, 1) Then
                        Return DataCessazioneLavoro
                    End If
                Case Else
                    Return _DataInizioTFR.AddDays(-1)
            End Select
            Return #12:00:00 AM#
        End Get
        Set(ByVal Value As Date)
            _DataCalcoloTFS = Value
        End Set
    End Property
    Friend Property TipoCalcoloTFS_TFR As Integer
        Get
            Return _TipoCalcoloTFS_TFR
        End Get
        Set(ByVal value As Integer)
            ' Values above 1 are capped at 1, so 5 becomes 1; zero and negative values are stored
            ' as given.
            If value > 1 Then value = 1
            _TipoCalcoloTFS_TFR = value ' Uso TFR Se <=0 Calcola o usa TFS Immissione/Cessazione Lavoro
        End Set
    End Property
    Friend Property NomeTipoPensione() As String
        Get
            ' Known codes overwrite the stored name each time it is read. An unknown code returns
            ' whatever name was last set or read, starting from "Anticipata".
            Select Case _CodiceTipoPensione
                Case "Anz"
                    _NomeTipoPensione = "Anzianità"
                Case "Ant"
                    _NomeTipoPensione = "Anticipata"
                Case "InT"
                    _NomeTipoPensione = "Inabilità totale"
                Case "InM"
                    _NomeTipoPensione = "Inabilità alla mansione"
                Case "Vec"
                    _NomeTipoPensione = "Vecchiaia"
            End Select
            Return _NomeTipoPensione
        End Get
        Set(ByVal Value As String)
            _NomeTipoPensione = Value
        End Set
    End Property
    Friend Property CkPartTimeP() As Boolean
        Get
            Return _CkPartTime
        End Get
        Set(ByVal Value As Boolean)
            _CkPartTime = Value
            ' The new value is passed on at once to C_Pensione_CalcoliDatiUtili, with its indexer
            ' argument set to True.
            C_Pensione_CalcoliDatiUtili.CKPartTime(True) = _CkPartTime
        End Set
    End Property
    Friend Property OpzioneTuttoContributivo() As Boolean
        Get
            Return _OpzioneTuttoContributivo
        End Get
        Set(ByVal Value As Boolean)
            ' The start date is fixed when the option is set. With the option on it is copied from
            ' DataImmissioneEconomica, so that date should already hold its final value; with it
            ' off it is 1 Jan 2012.
            If Value Then
                _DataInizioContributivo = DataImmissioneEconomica
            Else
                _DataInizioContributivo = DateSerial(2012, 1, 1)
            End If
            _OpzioneTuttoContributivo = Value
        End Set
    End Property
    Friend Property OpzioneQuota103() As Boolean
        Get
            Return _OpzioneQuota103
        End Get
        Set(ByVal Value As Boolean)
            _OpzioneQuota103 = Value
        End Set
    End Property
    Friend Property TipoCalcoloEspero() As Integer
        Get
            Return _TipoCalcoloEspero
        End Get
        Set(ByVal Value As Integer)
            _TipoCalcoloEspero = Value
        End Set
    End Property
    Friend Property GiorniMilitare() As Integer
        Get
            Return _GiorniMilitare
        End Get
        Set(ByVal Value As Integer)
            _GiorniMilitare = Value
        End Set
    End Property
    Friend Property MesiMilitare() As Integer
        Get
            Return _MesiMilitare
        End Get
        Set(ByVal Value As Integer)
            _MesiMilitare = Value
        End Set
    End Property
    Friend Property AnniMilitare() As Integer
        Get
            Return _AnniMilitare
        End Get
        Set(ByVal Value As Integer)
            _AnniMilitare = Value
        End Set
    End Property
    Friend Property DataInizioContributivo() As Date
        Get
            Return _DataInizioContributivo
        End Get
        Set(ByVal Value As Date)
            _DataInizioContributivo = Value
        End Set
    End Property
    Friend Property FlagPensioneReversibilita() As Boolean
        Get
            Return _FlagPensioneReversibilita
        End Get
        Set(ByVal Value As Boolean)
            ' Turning reversibility off clears the type code, the beneficiaries and the percentage
            ' before the flag is stored.
            If Value = False Then
                CodiceTipoReversibilita = ""
                BeneficiariReversibilita = ""
                PercentualeReversibilita = 0
            End If
            _FlagPensioneReversibilita = Value
        End Set
    End Property
    Friend Property CodiceTipoReversibilita() As String
        Get
            ' The stored code is kept even while the flag is off, but it reads as empty until the
            ' flag is turned on again.
            If _FlagPensioneReversibilita Then
                Return _CodiceTipoReversibilita
            Else
                Return ""
            End If
        End Get
        Set(ByVal Value As String)
            _CodiceTipoReversibilita = Value
        End Set
    End Property
    Friend ReadOnly Property NomeMansioneImmissione() As String
        Get
            ' Comes from the career object, so it shows the job last passed on, not necessarily
            ' NomeMansione.
            Return C_Carriera.NomeMansione
        End Get
    End Property
    Friend ReadOnly Property OreMansioneImmissione() As Integer
        Get
            ' The hours are looked up for the career's current job code; the True argument is
            ' passed to the CodiceMansione indexer.
            Return VBLeggeImporti.Oremansione(C_Carriera.CodiceMansione(True))
        End Get
    End Property
    Friend Sub ChiudeClsAnagrafe()
        Finalize()
    End Sub

    Friend Sub DatiIniziali()
        ' Events are placed in the current year up to August and in the next year from September
        ' on; a date in October 2024 gives 2025.
        Dim AnnoEventi As Integer = Today.Year
        If Today.Month > 8 Then
            AnnoEventi += 1
        End If
        FlagDataCessazioneFornita(False) = False
        TipoLavoro(True) = "1"

        AnnoPensione(True) = AnnoEventi
        MesePensione(True) = 9
        ' The salary period is the month before the pension date; if DataPensione is 1 Sep 2025,
        ' the stipend is computed for August 2025.
        Dim DataTemp As Date = DataPensione.AddMonths(-1)
        DatiAnagrafe.AnnoCalcoloStipendio = DataTemp.Year
        DatiAnagrafe.MeseCalcoloStipendio = DataTemp.Month
        ' This goes through the shared DatiAnagrafe instance, so the default job code, its name
        ' lookup and the hand-off to the career all run with recalculation on.
        DatiAnagrafe.CodiceMansione(True) = 8
    End Sub
 End Class
