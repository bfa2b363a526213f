''' <summary>
''' Computes a pension at a chosen date and keeps each intermediate and final figure in Friend
''' fields. Calcolo_Pensione_Normale drives a run: it resets the fields, checks minimum service and
''' pension type, picks a reduction, prices quota A from the final salary and quota B from a
''' revalued average, adds a contributory share, then applies the Quota 103 cap, reduction, orphan
''' increase and survivor share before the tax engine computes IRPEF. Amounts stay yearly until the
''' end, where those above ValoreErrato are divided by 12. Helpers read shared state from
''' DatiAnagrafe, CAV_DatiCalcolati and VbAvvioPensione and add breakdown rows to DsPensione.
''' </summary>
Public Class ClsCalcolo_Pensione
    Friend CalcoloEffettuato As Boolean


    ''' <summary>
    ''' DataErrata marks a missing date. DataPensione starts at it, the hire-date and Quota
    ''' 100/102/103 tests treat a date at or before it as unset, and the Quota B averaging start is
    ''' seeded with it. Instance initializers run in declaration order, so it has to stay above
    ''' DataErrata_S and DataPensione.
    ''' </summary>
    Friend DataErrata As Date = #01/01/1900#
    ''' <summary>
    ''' Built once, when the instance is created, with the current culture's short date pattern; it
    ''' is not refreshed if DataErrata is reassigned later.
    ''' </summary>
    Friend DataErrata_S As String = DataErrata.ToShortDateString
    ''' <summary>
    ''' ValoreErrato (-2000) means "not computed". Numeric results start at it,
    ''' AzzeraValoriCalcolati puts them back to it at the start of each run, and the monthly
    ''' conversion and the summary row only use a figure whose value is above it or above zero. It
    ''' must stay declared before every field initialised from it, or those fields would start at 0.
    ''' </summary>
    Friend ValoreErrato As Integer = -2000
    Private _DatoErrore As String = "Calcolo Pensione: "
    Friend DatoErrore As String = "Errore nel calcolo Pensione"
    ''' <summary>
    ''' Initialised from CAV_DatiCalcolati when the instance is created. Calcolo_Pensione_Normale
    ''' reads service months, percentages and dates through this field, while Perc_Rid,
    ''' AggiungiRigaDsPensione and parts of the main routine read CAV_DatiCalcolati directly.
    ''' </summary>
    Friend C_DatiCalcolati As VbClassiPensione.ClsDatiCalcolati = CAV_DatiCalcolati

    Friend TabStipendiMensili As New DataTable
    Friend TabellaMansione As DataTable

    'Dati calcolati

    Friend DataPensione As Date = DataErrata

    ''' <summary>
    ''' NomeTipoPensione is written by several steps in turn: ControllaPossibileAndarePensione
    ''' first, then Perc_Rid and Possibilita37 when a reduction is computed, so the text shown is
    ''' the one left by the last of them. NomeTipoCalcoloPensione receives the method text from
    ''' Scegli_TipoCalcolo or an error text on the total-inability path.
    ''' </summary>
    Friend NomeTipoPensione As String = ""
    Friend NomeTipoCalcoloPensione As String = ""

    ''' <summary>
    ''' Calcolo per vedere se a tal data il dipendente può andare in pensione
    ''' </summary>
    Friend PossibilitaPensione As Boolean = False

    Friend AnniPensione As Integer = ValoreErrato

    Friend MesiPensione As Integer = ValoreErrato
    Friend MesiMancantiPensione As Integer = ValoreErrato

    ''' <summary>
    ''' Percentuale della quota A
    ''' </summary>
    Friend PercentualeQuotaA As Single = ValoreErrato
    ''' <summary>
    ''' Percentuale della quota B
    ''' </summary>
    Friend PercentualeQuotaB As Single = ValoreErrato
    ''' <summary>
    ''' Percentuali retributive globali
    ''' </summary>
    Friend PercentualeTotale As Single = ValoreErrato
    ''' <summary>
    ''' Percentuale della quota contributiva
    ''' </summary>
    Friend PercentualeContributivo As Single = ValoreErrato
    ''' <summary>
    ''' Percentuale Aggiuntiva per Orfani di guerra
    ''' </summary>
    Friend PercentualeOrfani As Single = ValoreErrato

    ''' <summary>
    ''' Percentuale di riduzione legge 335/95
    ''' </summary>
    Friend PercentualeRiduzioneLegge95 As Single = ValoreErrato

    Friend RapportoOreGiorni As Single = ValoreErrato

    'Pensioni Statali , calcolate ed espresse annualmente

    ''' <summary>
    ''' Valore dello stipendio finale utilizzato per il calcolo della Quota A
    ''' </summary>
    Friend StipFinaleQuotaA As Decimal = ValoreErrato

    ''' <summary>
    ''' Stipendio medio utilizzato per il calcolo della Quota B
    ''' </summary>
    Friend StipMedioQuotaB As Decimal = ValoreErrato
    Friend StipFinaleQuotaB As Decimal = ValoreErrato
    Friend StipFinaleQuotaBMensile As Decimal = ValoreErrato

    Friend ImpIIS As Decimal = ValoreErrato

    Friend ImpPensIIS As Decimal = ValoreErrato

    ''' <summary>
    ''' Importo della pensione legata al Quota A
    ''' </summary>
    Friend ImpPensQuotaA As Decimal = ValoreErrato

    ''' <summary>
    ''' Importo della pensione legato alla quota B
    ''' </summary>
    Friend ImpPensQuotaB As Decimal = ValoreErrato

    ''' <summary>
    ''' Montante contributivo, comprensivo della quota per inabilità
    ''' </summary>
    Friend ImpMontanteContributivo As Decimal = ValoreErrato

    ''' <summary>
    ''' Quota parte della pensione B calcolata sul retributivo
    ''' </summary>
    Friend ImpPensQuotaB1 As Decimal = ValoreErrato

    Friend ImpTotRetributivo As Decimal = ValoreErrato

    ''' <summary>
    ''' Importo medio utilizzato per il montante per l'inabilita
    ''' </summary>
    Friend ImpMedInabContributivo As Decimal = ValoreErrato

    Friend ImpPensContributivo As Decimal = ValoreErrato

    ''' <summary>
    ''' ImpPensioneTotale is the yearly sum of the quotas and the contributory share after the Quota
    ''' 103 cap only. ImpPensioneTotaleLorda is that figure after the reduction, the orphan increase
    ''' and the survivor percentage, and it is the amount sent to the tax engine.
    ''' </summary>
    Friend ImpPensioneTotale As Decimal = ValoreErrato
    Friend ImpPensioneTotaleLorda As Decimal = ValoreErrato

    Friend ImpMontanteContributivoInabilita As Decimal = ValoreErrato


    Friend ImpBasePensionabile As Decimal = ValoreErrato
    Friend ImpPensionePrivilegiata As Decimal = ValoreErrato
    Friend ImpBasePartTime As Decimal = ValoreErrato
    Friend ImpDetrazPartTime As Decimal = ValoreErrato
    ''' <summary>
    ''' Both are monthly: the base is the yearly pension after the reduction divided by 12, and the
    ''' addition is 7.5 percent of that yearly base divided by 12.
    ''' </summary>
    Friend ImpBaseOrfani As Decimal = ValoreErrato
    Friend ImpAggiuntaOrfani As Decimal = ValoreErrato

    ''' <summary>
    ''' Stays empty except for survivor pensions, where it is set to "Reversibilità - " followed by
    ''' the beneficiaries.
    ''' </summary>
    Friend TipoDetrazioni As String = ""
    Friend ImpBaseDetrazioni As Decimal = ValoreErrato
    Friend ImpBaseLegge95 As Decimal = ValoreErrato

    ''' <summary>
    ''' Detrazioni Legge 335/95
    ''' </summary>
    Friend ImpDetrazLegge95 As Decimal = ValoreErrato

    Friend ImpPensioneTotaleRidotta As Decimal = ValoreErrato

    Friend StipMedioFinale As Decimal = ValoreErrato

    Friend PercStipTotale As Single = ValoreErrato
    'Altre variabili per i campi aggiuntivi

    Friend PensioneConQuota103 As Boolean = False


    'Altre Variabili
    Friend MontanteContributiviFigurativo95 As Decimal = ValoreErrato
    ''' <summary>
    ''' These figurative-montante figures are written by
    ''' ImpMontanteContributivoFigurativo95_Riepilogo on the instance held in
    ''' VbAvvioPensione.CAV_CalcoloPensione, and only when the all-contributory option is applied to
    ''' a retributive or mixed record.
    ''' </summary>
    Friend Giornifigurativi9395 As Integer = ValoreErrato
    Friend ContribuzioneMediaFigurativa95 As Single = ValoreErrato
    Friend GiorniServizioFine92 As Integer = ValoreErrato
    Friend AliquotaMedia92 As Single = ValoreErrato
    Friend GiorniTotaliFigurativi As Integer = ValoreErrato
    Friend AliquotaMediaFinale As Single = ValoreErrato


    ''' <summary>
    ''' Stipendio base della quota A riferito alla data di cessazione
    ''' </summary>
    Friend StipendioBase As Decimal = ValoreErrato
    ''' <summary>
    ''' Yearly breakdown of the cessation-month salary row, each monthly amount times 12, written by
    ''' ImpPensQuotaA_0 on VbAvvioPensione.CAV_CalcoloPensione. Stipendio_18 is 18 percent of the
    ''' yearly Totale, the part that is added to Totale in the quota A base.
    ''' </summary>
    Friend ContigenzaBase As Decimal = ValoreErrato
    Friend AumentoBase As Decimal = ValoreErrato
    Friend VacanzaBase As Decimal = ValoreErrato
    Friend AdPersoneBase As Decimal = ValoreErrato
    Friend Stipendio_18 As Decimal = ValoreErrato
    ''' <summary>
    ''' Deduction fields receive the yearly amounts from the tax engine divided by 12, so they sit
    ''' beside the monthly pension figures in the summary row.
    ''' </summary>
    Friend DetrazLavDipendente As Decimal = ValoreErrato
    Friend DetrazConiuge As Decimal = ValoreErrato
    Friend DetrazFigli As Decimal = ValoreErrato
    Friend DetrazAltriFamiliari As Decimal = ValoreErrato
    Friend DetrazTotale As Decimal = ValoreErrato
    Friend DeduzBase As Decimal = ValoreErrato
    Friend DeduzFamiliari As Decimal = ValoreErrato
    Friend IrpefSuPensione As Decimal = ValoreErrato
    Friend IrpefRegionale As Decimal = ValoreErrato
    Friend IrpefRegionaleMensile As Decimal = ValoreErrato
    Friend IrpefLordo As Decimal = ValoreErrato
    Friend ImpPensioneNetta As Decimal = ValoreErrato
    Friend ImpPensioneNettaMensile As Decimal = ValoreErrato

    Friend ImpMontanteContributivoMensile As Decimal = ValoreErrato

    Private _CodiceMansione As Integer = ValoreErrato
    Private _MesiEconomici As Integer = 0
    Private _AnniEconomici As Integer = 0
    Private _MesiGiuridici As Integer = 0
    Private _AnniGiuridici As Integer = 0
    Private _AnniFunzione As Integer = 0
    Private _MesiFunzione As Integer = 0

    'Campi mensili

    Friend ImpPensQuotaAMensile As Decimal = ValoreErrato
    Friend StipFinaleQuotaAMensile As Decimal = ValoreErrato

    Friend ImpPensQuotaBMensile As Decimal = ValoreErrato
    Friend StipMedioQuotaBMensile As Decimal = ValoreErrato

    Friend ImpPensContributivoMensile As Decimal = ValoreErrato
    Friend ImpPensioneTotaleMensile As Decimal = ValoreErrato
    Friend ImpPensioneTotaleLordaMensile As Decimal = ValoreErrato
    Friend IrpefSuPensioneMensile As Decimal = ValoreErrato


    'Pensioni Inabilita

    Friend EtaRiferimento_Inabilita As String = ""
    ''' <summary>
    ''' These four are filled only on the total-inability path. Unlike the other results they are
    ''' not put back by AzzeraValoriCalcolati, and AggiungiRigaDsPensione writes
    ''' MontanteContributivo_Inabilita whenever it is above zero.
    ''' </summary>
    Friend EtaPensione_Inabilita As String = ""
    Friend Mesifigurativi_Inabilita As Integer = 0
    Friend MontanteContributivo_Inabilita As Decimal = ValoreErrato

    ''' <summary>
    ''' Calcola lo status totale della pensione alla data indicata a seconda dei parametri inseriti.
    ''' </summary>
    ''' <returns>
    ''' False se i dati non consentono il calcolo della pensione
    ''' </returns>
    Friend Function Calcolo_Pensione_Normale() As Boolean
        ' Receives the number chosen from the calculation code letter further down and is passed
        ' to Scegli_TipoCalcolo to pick the method text.
        Dim _TipoCalcolo As Byte '1 retributivo, 2 misto, 3 contributivo, 4 inabilità totale
        ' These three receive, through ByRef, the quota B pieces that ImpPensQuotaB_0 computes
        ' when the retributive period ends after 1995, and stay 0 otherwise. Only the 2011 piece
        ' is used afterwards: it becomes ImpPensQuotaB1 and may replace the contributory share in
        ' the total.
        Dim _PensioneQuotaB_fino_2011 As Decimal = 0
        Dim _ImpPensQuotaBIniziale As Decimal = 0
        Dim _PensioneQuotaB_fino_DataPens As Decimal = 0

        ' The reset has to come first: the monthly conversion near the end skips any figure still
        ' at ValoreErrato, so a branch that does not run (quota A and B under the all-contributory
        ' option, for example) leaves no value from an earlier run.
        Call AzzeraValoriCalcolati()

        ' _DataScelta is the pension date and _DataNonControll the cessation date. The final
        ' salary, the averaging window and the scaling of pre-2002 amounts depend on the cessation
        ' date; the minimum service, eligibility, reduction, Quota 103 cap and taxes depend on the
        ' pension date.
        Dim _DataScelta As Date
        Dim _DataNonControll As Date

        ' MinimoAPensione: anni minimi di servizio richiesti per la pensione
        Dim MinimoAPensione As Integer
        Dim _StatoCessazione As Integer
        Dim _DataCondizionata As Date

        Dim TipoCalcolo As String
        Dim TipoAVS As String
        Dim _FlagOrfanoGuerra As Boolean
        Dim _FlagTuttoContributivo As Boolean
        Dim _FlagQuota103NoMinimo As Boolean
        Dim _DataInizioContributivo As Date
        Dim _FineRetributivo As Date
        Dim _DataFigurativaInizioPreRuolo As Date
        Dim _PercPensRet92 As Single
        Dim _PercPensRet95 As Single
        Dim _PercPensRetFine2011 As Single
        Dim _PercPensFineRetributivo As Single
        Dim _PercPensTotRetFin_2008 As Single
        Dim _DiffPercPensFinRet_2008 As Single
        Dim _DiffPercDataPens_92 As Single
        Dim _DiffPercPensTotRetFin_2011 As Single
        Dim _PercPensContributivo As Single
        Dim _etaAffineAnnoPensione As Integer
        Dim _etaAnniDataPensione As Integer
        Dim _etaMesiDataPensione As Integer
        Dim _DataCalcoloEtaTemporanea As Date
        Dim _CodiceTipoCalcoloPensione As String

        Dim _AnniPensione As Integer
        Dim _AnniPensione95 As Integer
        Dim _MesiPensione As Integer
        Dim _MesiPensione92 As Integer
        Dim _MesiPensione95 As Integer
        Dim _MesiPensioneFine2011 As Integer
        Dim _PensioneQuotaA_fino_2011 As Decimal
        Dim _MontanteContributivoInabilita As Decimal

        Dim _FlagTipoCalcoloRid As Integer
        Dim _Perc_Riduzione_Legge95 As Integer
        Dim _FlagError As Integer

        Dim _PercQuotaA As Single
        Dim _PercQuotaB As Single

        Try
            NomeTipoCalcoloPensione = ""

            _DataScelta = C_DatiCalcolati.DataPensione
            _DataNonControll = C_DatiCalcolati.DataCessazione

            Dim sStringa As String

            ' A pension date before the end of 1992 stops the run with a status-bar message; since
            ' the reset has already run, every result reads as ValoreErrato.
            If _DataScelta < #12/31/1992# Then

                sStringa = "ERRORE: La data di pensionamento sembra errata"
                MsgBar(sStringa, 0)
                Return False
            End If

            VbAvvioPensione.CodiceDipende = DatiAnagrafe.CodiceDipende

            VBGenerali.AggiornaFormatoStampa(_DataNonControll)

            MinimoAPensione = ValoreErrato

            ' Dati INIZIALI Utilizzati per il Calcolo
            _StatoCessazione = 0
            ' The hire date selects the 15-year minimum further down when it lies after the
            ' DataErrata marker and before the end of 1992.
            _DataCondizionata = CAV_DatiCalcolati.DataImmissione
            DataPensione = _DataScelta
            _DataNonControll = _DataNonControll

            ' Set on every run, so the contributory amount is always scaled by 12/13 further down.
            FlagContributivo12_13 = True

            TipoCalcolo = C_DatiCalcolati.Sesso

            ' Type codes such as InM, InT, Pr1 and Pr2 are compared in this routine with exact
            ' case; ControllaPossibileAndarePensione upper-cases its copy before comparing.
            TipoAVS = CAV_DatiCalcolati.CodiceTipoPensione
            _FlagOrfanoGuerra = DatiAnagrafe.OrfanoGuerra
            _FlagTuttoContributivo = DatiAnagrafe.OpzioneTuttoContributivo
            _FlagQuota103NoMinimo = DatiAnagrafe.OpzioneQuota103

            _DataInizioContributivo = C_DatiCalcolati.DataInizioContributivo
            _FineRetributivo = C_DatiCalcolati.DataFineRetributivo
            _DataFigurativaInizioPreRuolo = C_DatiCalcolati.DataFigurativaInizioPreruolo

            _PercPensRet92 = C_DatiCalcolati.PercPensRet92
            _PercPensRet95 = C_DatiCalcolati.PercPensRet95

            _PercPensRetFine2011 = C_DatiCalcolati.PercPensRetFine2011

            _PercPensFineRetributivo = C_DatiCalcolati.PercPensFineRetributivo
            _PercPensTotRetFin_2008 = C_DatiCalcolati.PercPensTotRetFin
            _DiffPercPensFinRet_2008 = C_DatiCalcolati.DiffPercPensFinRet_92
            ' Share of the retributive percentage beyond the 1992 one: with a total of 60 and a
            ' 1992 percentage of 40 it is 20. ImpPensQuotaB_0 turns it into one of its partial
            ' amounts.
            _DiffPercDataPens_92 = _PercPensTotRetFin_2008 - _PercPensRet92
            _DiffPercPensTotRetFin_2011 = C_DatiCalcolati.DiffPercPensTotRetFin_2011
            _PercPensContributivo = C_DatiCalcolati.PercPensContributivo
            _etaAffineAnnoPensione = DatiAnagrafe.EtaAnnifineAnnoPensione
            _etaAnniDataPensione = DatiAnagrafe.EtaAnniDataPensione
            _etaMesiDataPensione = DatiAnagrafe.EtaMesiDataPensione
            _DataCalcoloEtaTemporanea = DatiAnagrafe.DataCalcolo
            _CodiceTipoCalcoloPensione = C_DatiCalcolati.CodiceTipoCalcoloPensione

            ' A figurative pre-role start on or before 1960 is taken as bad input; this check
            ' reports through a MsgBox, unlike the status-bar message used for the pension date.
            If C_DatiCalcolati.DataFigurativaInizioPreruolo <= #1/1/1960# Then
                MsgBox("I dati Utili a pensione sembrano errati", MsgBoxStyle.Critical, "Calcolo Pensione")
                Return False
            End If


            ' With no usable hire date, at or before the DataErrata marker, the minimum is 15
            ' years; otherwise it follows the pension year through AnzianitaMinimaPensione, for
            ' example 18 for a pension in 1998.
            If _DataCondizionata <= DataErrata And _DataCondizionata < #12/31/1992# Then

                MinimoAPensione = 15

            Else

                MinimoAPensione = AnzianitaMinimaPensione(_DataScelta)


            End If


            ' When NoMinimo is off, the minimum is chosen by pension type in this order: InM 15,
            ' hired before the end of 1992 15, Pr1 or Pr2 0, InT 5, otherwise the yearly table. It
            ' is compared with C_DatiCalcolati.AnniPensioneFineAnno, so 19 years against a minimum
            ' of 20 returns False with a red label. With NoMinimo on, no minimum is applied.
            If DatiAnagrafe.NoMinimo = False Then

                If TipoAVS = "InM" Then
                    MinimoAPensione = 15
                ElseIf _DataCondizionata > DataErrata And _DataCondizionata < #12/31/1992# Then
                    MinimoAPensione = 15
                ElseIf TipoAVS = "Pr1" Or TipoAVS = "Pr2" Then
                    'Pensione Privilegiata
                    MinimoAPensione = 0
                ElseIf TipoAVS = "InT" Then
                    MinimoAPensione = 5
                ElseIf DatiAnagrafe.NoMinimo = True Then
                    MinimoAPensione = 0
                Else
                    MinimoAPensione = AnzianitaMinimaPensione(_DataScelta)
                End If

                If C_DatiCalcolati.AnniPensioneFineAnno < MinimoAPensione Then
                    FrmResoconti.EtiTipoPensione.BackColor = Color.Red
                    NomeTipoPensione = "Anni utili alla pensione inferiori al minimo"
                    ' Failure exits leave the career view sorted by DataCorrente, the same order
                    ' the successful path sets at the end.
                    DsCarriera.DatiCarriera.DefaultView.Sort = "DataCorrente"

                    Return False
                End If

            Else
                MinimoAPensione = 0
            End If

            ' The ByRef arguments receive the type text, the eligibility flag and the Quota 103
            ' flag. Only an unknown type code returns False; a date at which retirement is not yet
            ' possible still returns True with PossibilitaPensione False, so the amounts are
            ' computed anyway.
            If Not ControllaPossibileAndarePensione(_DataScelta, TipoAVS, NomeTipoPensione, PossibilitaPensione, PensioneConQuota103) Then
                Return False
            End If


            'Utilizzo i valori già calcolati ed inseriti nella DLL CAV_DatiCalcolati
            _MesiPensione95 = C_DatiCalcolati.MesiPensione95
            _AnniPensione95 = C_DatiCalcolati.AnniPensione95
            _AnniPensione = C_DatiCalcolati.AnniPensione
            ' Service is handled in months from here on: 30 years and 7 months become 367. The
            ' 1992, 1995 and end-2011 totals are built the same way.
            _MesiPensione = C_DatiCalcolati.AnniPensione * 12 + C_DatiCalcolati.MesiPensione
            _MesiPensione92 = C_DatiCalcolati.AnniPensione92 * 12 + C_DatiCalcolati.MesiPensione92
            _MesiPensione95 = C_DatiCalcolati.AnniPensione95 * 12 + C_DatiCalcolati.MesiPensione95
            _MesiPensioneFine2011 = C_DatiCalcolati.AnniPensione2011 * 12 + C_DatiCalcolati.MesiPensione2011
            _PensioneQuotaA_fino_2011 = 0
            _MontanteContributivoInabilita = 0
            ' With the Quota 103 option and a pension date from September 2024 on, the run
            ' switches to all-contributory: the quota A and B block is skipped, the figurative
            ' montante to 1995 is built for R and M records, and the method text names Quota 103.
            If _FlagQuota103NoMinimo = True Then
                If _DataScelta >= #9/1/2024# Then
                    _FlagTuttoContributivo = True
                End If
            End If
            ' Total inability (InT) takes its own path: an age below 20 at year end or fewer than
            ' 5 service years stops the run; otherwise CalcolaPensione_InabilitaTotale may produce
            ' a montante for the years missing to age 60, which is later added to the contributory
            ' montante.
            If TipoAVS = "InT" Then

                If _etaAffineAnnoPensione < 20 Then
                    PossibilitaPensione = False
                    NomeTipoCalcoloPensione = " Pensione di inabilità - Età troppo bassa"
                    Return False
                End If


                ' caso inabilità totale
                Dim mesiFigurativi As Integer = 0
                Dim _ImpMedInabContributivoMensile As Decimal = 0

                'Modificato il 15 gennaio 2024 in quanto nel caso di pensione mista vi è un problema:
                'infatti l'importo medio contributivo è legato alla cessazione e non al limite di anni 60.
                If _AnniPensione < 5 Then
                    FrmResoconti.EtiTipoPensione.BackColor = Color.Red
                    NomeTipoCalcoloPensione = "Anni utili alla pensione inferiori al minimo, è necessario avere almeno 5 Anni utili pensione"
                    DsCarriera.DatiCarriera.DefaultView.Sort = "DataCorrente"

                    Return False
                End If

                Dim _AnniRiferimento_Eta As Integer = 0
                ' Age in months at the pension date: 45 years and 3 months give 543.
                Dim _MesiEta As Integer = _etaAnniDataPensione * 12 + _etaMesiDataPensione

                ' On success the ByRef outputs hold the extra montante, the reference age, the
                ' months missing to 60 and the average salary used; a False result sets the method
                ' text and ends the run.
                If CalcolaPensione_InabilitaTotale(_MontanteContributivoInabilita, _DataScelta, _MesiEta, _MesiPensione, _MesiPensione95, _AnniRiferimento_Eta, mesiFigurativi, _ImpMedInabContributivoMensile) = False Then
                    NomeTipoCalcoloPensione = "Pensione di inidoneità totale non calcolata"
                    Return False
                End If

                ' ImpMedInabContributivo keeps the average returned for the extra montante; it
                ' stays 0 when service by 1995 reaches 18 years, because then no extra montante is
                ' computed.
                ImpMontanteContributivoInabilita = _MontanteContributivoInabilita
                EtaRiferimento_Inabilita = _AnniRiferimento_Eta.ToString
                EtaPensione_Inabilita = _etaAnniDataPensione.ToString & "/" & _etaMesiDataPensione.ToString
                Mesifigurativi_Inabilita = mesiFigurativi
                ImpMedInabContributivo = _ImpMedInabContributivoMensile
                MontanteContributivo_Inabilita = _MontanteContributivoInabilita
            End If

            ' Calcolo delle percentuali di riduzione

            _FlagTipoCalcoloRid = 0
            _Perc_Riduzione_Legge95 = 0

            ' The early-retirement reduction is computed by pension date. From 31/12/2008 up to
            ' 31/12/2011 it is 0. A date of exactly 31/12/2008 or 31/12/2011 matches no branch
            ' and also keeps 0.
            If _DataScelta < DateSerial(2008, 12, 31) Then
                ' The flag of 0 makes Perc_Rid apply its age-plus-service thresholds to pension
                ' dates from 2008 on. Perc_Rid also rewrites NomeTipoPensione, replacing the text
                ' set by ControllaPossibileAndarePensione; in the date gap where it is not called,
                ' that earlier text stays.
                _Perc_Riduzione_Legge95 = Perc_Rid(_MesiPensione, _etaAffineAnnoPensione, _DataScelta, _FlagTipoCalcoloRid)
            ElseIf _DataScelta > DateSerial(2008, 12, 31) And _DataScelta < DateSerial(2011, 12, 31) Then
                _Perc_Riduzione_Legge95 = 0
            ElseIf _DataScelta > DateSerial(2011, 12, 31) And _DataScelta < DateSerial(2017, 12, 31) Then
                _Perc_Riduzione_Legge95 = Perc_Rid(_MesiPensione, _etaAffineAnnoPensione, _DataScelta, _FlagTipoCalcoloRid)
            ElseIf _DataScelta >= DateSerial(2017, 12, 31) Then
                _Perc_Riduzione_Legge95 = Perc_Rid(_MesiPensione, _etaAffineAnnoPensione, _DataScelta, _FlagTipoCalcoloRid)
            End If

            _FlagError = ValoreErrato

            ' _FlagError is left at ValoreErrato, so the upper-cased letters map straight to R 1,
            ' M 2, C 3 and T 4; the quota tests further down compare the code as stored, without
            ' upper-casing.
            Select Case UCase(_CodiceTipoCalcoloPensione)
                Case "R"
                    'Retributivo Puro
                    If _FlagError = 2 Then
                        _TipoCalcolo = 3
                    Else
                        _TipoCalcolo = 1
                    End If

                Case "M"
                    'Retributivo Misto
                    If _FlagError = 2 Then
                        _TipoCalcolo = 3
                    Else
                        _TipoCalcolo = 2
                    End If

                Case "C"
                    'Contributivo Puro 
                    _TipoCalcolo = 3

                Case "T"
                    'inabilità totale
                    _TipoCalcolo = 4

            End Select

            If NomeTipoCalcoloPensione = "" Then
                ' Scegli_TipoCalcolo declares its first two parameters as Boolean and Integer, the
                ' reverse of what is passed: the numeric _FlagError becomes a Boolean, and a True
                ' all-contributory flag arrives as -1, the value that function tests for.
                NomeTipoCalcoloPensione = Scegli_TipoCalcolo(_FlagError, _FlagTuttoContributivo, _TipoCalcolo, _AnniPensione95, _FlagQuota103NoMinimo)
            End If

            ' CALCOLO DELLA PERCENTUALE DELLE QUOTE Retributive
            _PercQuotaA = 0
            _PercQuotaB = 0

            ' Quota A and quota B exist only for retributive (R) or mixed (M) records without the
            ' all-contributory option; otherwise both stay at ValoreErrato and drop out of the
            ' total.
            If Not _FlagTuttoContributivo And (_CodiceTipoCalcoloPensione = "R" Or _CodiceTipoCalcoloPensione = "M") Then
                Dim _DataInizialeMedio As Date = DataErrata
                Dim _mesiDal92 As Integer = C_DatiCalcolati.Mesida92

                If _CodiceTipoCalcoloPensione = "R" And Not _FlagTuttoContributivo Then
                    'Calcolo solo retributivo puro
                    If _DataScelta < DateSerial(2011, 12, 31) Then
                        _PercQuotaA = _PercPensTotRetFin_2008
                    Else
                        _PercQuotaA = _PercPensRetFine2011
                    End If
                ElseIf _CodiceTipoCalcoloPensione = "R" And _FlagTuttoContributivo Then
                    _PercQuotaA = _PercPensRet95
                ElseIf _CodiceTipoCalcoloPensione = "M" Then
                    _PercQuotaA = _PercPensRet95
                End If

                ' The 1992 percentage is held between 0 and 80; the overall percentage is capped
                ' at 80 and may not fall below the 1992 one, or the run stops. Quota B gets the
                ' difference: with 44 by 1992 and 70 overall, quota B is 26.
                If _PercPensRet92 > 80 Then
                    _PercPensRet92 = 80
                ElseIf _PercPensRet92 < 0 Then
                    _PercPensRet92 = 0
                End If

                If _PercQuotaA > 80 Then
                    _PercQuotaA = 80
                ElseIf _PercQuotaA < _PercPensRet92 Then
                    sStringa = "Impossibile calcolare la pensione: le percentuali retributivo sono errate "
                    MsgBar(sStringa, 0)
                    Return False
                End If
                _PercQuotaB = _PercQuotaA - _PercPensRet92
                ' PercentualeQuotaA stores the 1992 percentage and PercentualeTotale the overall
                ' one, so the quota A and quota B percentages add up to PercentualeTotale.
                PercentualeQuotaA = _PercPensRet92
                PercentualeQuotaB = _PercQuotaB
                ' ImpPensQuotaA_0 then prices quota A from the cessation-month salary and the 1992
                ' percentage; through ByRef it sets StipFinaleQuotaA to the yearly base and
                ' _PensioneQuotaA_fino_2011 to the yearly contingency. A missing salary row or a
                ' negative percentage gives -1000, which the total later skips as negative.
                PercentualeTotale = _PercQuotaA

                ' Determinazione degli Importi della QUOTA A
                ImpPensQuotaA = ImpPensQuotaA_0(_DataNonControll, _PercPensRet92, StipFinaleQuotaA, _PensioneQuotaA_fino_2011)
                ' For cessation before the end of 2001, amounts are multiplied by 1936.27.
                If _DataNonControll < #12/31/2001# Then
                    ImpPensQuotaA *= 1936.27
                    StipFinaleQuotaA *= 1936.27
                End If

                PercentualeQuotaB = _PercQuotaB

                ' Determinazione degli Importi della QUOTA B
                ImpPensQuotaB = ImpPensQuotaB_0(_DataInizialeMedio, _DataNonControll, _FineRetributivo, _CodiceTipoCalcoloPensione, _PercQuotaB, _DiffPercPensFinRet_2008, _DiffPercDataPens_92, _DiffPercPensTotRetFin_2011, _ImpPensQuotaBIniziale, _PensioneQuotaB_fino_DataPens, _PensioneQuotaB_fino_2011, _mesiDal92, StipMedioQuotaB)

                ' ImpPensQuotaB1 keeps the piece computed with the end-2011 percentage difference;
                ' it is 0 when the retributive period ended by 1995.
                ImpPensQuotaB1 = _PensioneQuotaB_fino_2011
            End If

            Dim _ImpPensContributivo As Decimal = 0
            Dim _ImpMontanteFigurativo95 As Decimal = 0
            ' A value of 2 makes the figurative window 18 or 36 months, depending on whether 15
            ' years were served by 1992.
            Dim _FlagControllo As Integer = 2

            ' The all-contributory option on an R or M record needs the figurative montante up to
            ' 1995. A result of 0 or less, including the -1 the helper returns after its own
            ' message box, stops the run with a second message.
            If _FlagTuttoContributivo And _CodiceTipoCalcoloPensione <> "C" Then
                Dim _DataInizioOpzione As Date = DatiAnagrafe.DataInizioContributivo
                _ImpMontanteFigurativo95 = ImpMontanteContributivoFigurativo95_Riepilogo(_FlagControllo, _MesiPensione92, _MesiPensione95, _DataInizioOpzione, _DataCondizionata, _StatoCessazione)
                If _ImpMontanteFigurativo95 <= 0 Then
                    MsgBox("Data Inizio Stipendi troppo recente - Non è stato calcolato il montante figurativo", MsgBoxStyle.Exclamation, "Attenzione")
                    Return False
                End If
            End If

            ' The contributory montante is computed from the contributory start date, the
            ' cessation date and the figurative amount (0 unless built above). The FrmVaria label
            ' shows it before the inability montante is added and before the scaling of pre-2002
            ' cessations.
            Dim _ImpMontanteRiepilogo As Decimal = VbCalcoli_DatasetRiepilogo.ImpMontanteContributivo_Riepilogo(_DataInizioContributivo, _DataNonControll, _ImpMontanteFigurativo95, _StatoCessazione)

            FrmVaria.EtiMontanteContributivoCal.Text = CStr(_ImpMontanteRiepilogo)
            Dim _ImpMontanteContributivo As Decimal = _ImpMontanteRiepilogo + _MontanteContributivoInabilita
            If _DataNonControll < #12/31/2001# Then
                _ImpMontanteContributivo *= 1936.27
            End If


            Dim _AnniEtaMinoriMese As Integer = _etaMesiDataPensione

            If _etaAnniDataPensione < 57 And TipoAVS = "InM" Then
                _etaAffineAnnoPensione = 57
                _AnniEtaMinoriMese = 0
            End If

            ' Calcola Importo Contributivo

            _ImpPensContributivo = _PercPensContributivo * _ImpMontanteContributivo / 100

            'Gestione del 13 esimo

            If FlagContributivo12_13 = True Then
                ' Example: a coefficient of 5.6 on a montante of 200,000 gives 11,200 a year, and
                ' the 12/13 scaling brings it to 10,338.46.
                _ImpPensContributivo *= 12 / 13
            End If


            PercentualeContributivo = _PercPensContributivo
            ImpMontanteContributivo = _ImpMontanteContributivo
            ImpPensContributivo = _ImpPensContributivo


            ' Somma dell'importo pensione totale lordo

            Dim ImpPensioneTotale1 As Decimal

            ' Quota A and B enter only when not negative, so the ValoreErrato and -1000 markers
            ' drop out. When the retributive period ends after 2011 and a positive 2011 quota B
            ' piece exists, the smaller of that piece and the contributory amount is added: 4,000
            ' against a contributory 5,000 adds 4,000, against 3,000 adds 3,000.
            ImpPensioneTotale1 = 0
            If ImpPensQuotaA >= 0 Then
                ImpPensioneTotale1 += ImpPensQuotaA
            End If
            If ImpPensQuotaB >= 0 Then
                ImpPensioneTotale1 += ImpPensQuotaB
            End If

            If _FineRetributivo > #12/31/2011# Then

                If _PensioneQuotaB_fino_2011 > 0 And _ImpPensContributivo > _PensioneQuotaB_fino_2011 Then
                    ImpPensioneTotale1 += _PensioneQuotaB_fino_2011
                Else
                    ImpPensioneTotale1 += _ImpPensContributivo
                End If

            Else
                ImpPensioneTotale1 += _ImpPensContributivo
            End If


            ImpPensioneTotale = ImpPensioneTotale1

            Dim _ImpPensioneMinimo As Decimal

            ' The Quota 103 cap is five times the yearly minimum. Example: a minimum of 600 gives
            ' a cap of 3,000. The capped ImpPensioneTotale is the starting point for
            ' pensioneTotaleBase below.
            _ImpPensioneMinimo = VBLeggeImporti.ImpMinimoPensione(DataPensione)
            _ImpPensioneMinimo *= 5
            If PensioneConQuota103 = True Then

                If ImpPensioneTotale > _ImpPensioneMinimo Then
                    ImpPensioneTotale = _ImpPensioneMinimo
                End If

            End If

            Dim pensioneTotaleBase As Decimal

            ' pensioneTotaleBase is the working copy that the reduction, the orphan increase and
            ' the survivor share change in turn; ImpPensioneTotale keeps the capped amount, which
            ' the summary row shows as the gross total and the taxable base.
            pensioneTotaleBase = ImpPensioneTotale

            If _Perc_Riduzione_Legge95 > 0 Then

                ' Example: 20,000 a year with a 6 percent reduction takes off 1,200;
                ' ImpBaseLegge95 becomes 1,666.67 and ImpDetrazLegge95 100 a month, and the
                ' working base drops to 18,800.
                Dim ImpDiminuzLegge335 As Decimal = ImpPensioneTotale * _Perc_Riduzione_Legge95 / 100

                ImpBaseLegge95 = ImpPensioneTotale / 12 ' serve poi per il DataView PensioneProspetto

                PercentualeRiduzioneLegge95 = _Perc_Riduzione_Legge95
                ImpDetrazLegge95 = ImpDiminuzLegge335 / 12

                pensioneTotaleBase -= ImpDiminuzLegge335

            End If


            If DatiAnagrafe.OrfanoGuerra Then
                ' Calcolo della maggiorazione per gli orfani di guerra

                Dim _PercAggiuntaOrfani As Single = 7.5

                ' The increase is 7.5 percent of the base already reduced: 18,800 gives 1,410 a
                ' year, so ImpAggiuntaOrfani is 117.50 a month and the base rises to 20,210.
                Dim ImpAggiuntaOrfaniSenzaTagli As Decimal = _PercAggiuntaOrfani * pensioneTotaleBase / 100
                ImpBaseOrfani = pensioneTotaleBase / 12 ' serve poi per il DataView PensioneProspetto

                PercentualeOrfani = _PercAggiuntaOrfani
                ImpAggiuntaOrfani = ImpAggiuntaOrfaniSenzaTagli / 12
                pensioneTotaleBase += ImpAggiuntaOrfaniSenzaTagli

            End If
            If DatiAnagrafe.FlagPensioneReversibilita = True Then
                ' The survivor percentage applies last, after the reduction and the orphan
                ' increase: 60 percent of 20,210 leaves 12,126 a year.
                pensioneTotaleBase = pensioneTotaleBase * DatiAnagrafe.PercentualeReversibilita / 100

                TipoDetrazioni = "Reversibilità - " & DatiAnagrafe.BeneficiariReversibilita

            End If

            ImpPensioneTotaleLorda = pensioneTotaleBase

            ' Calcolo dell'irpef sulla pensione 

            CAV_CalcoloTasse_Dll.DataCalcolo(True) = _DataScelta
            ' The tax engine receives ImpPensioneTotaleLorda, the sum after the Quota 103 cap, the
            ' reduction, the orphan increase and the survivor share.
            CAV_CalcoloTasse_Dll.ImponibileLordo(True) = ImpPensioneTotaleLorda
            ' Every input of CAV_CalcoloTasse_Dll has to be set before Ricalcola, which computes
            ' from them; the work code "Pens" is set last, just before that call.
            CAV_CalcoloTasse_Dll.DatoConiuge = DatiAnagrafe.DatoConiuge

            CAV_CalcoloTasse_Dll.NumeroFigliMin3 = DatiAnagrafe.NumeroFigliMin3
            CAV_CalcoloTasse_Dll.NumeroFigliMag3 = DatiAnagrafe.NumeroFigliMag3
            CAV_CalcoloTasse_Dll.NumeroAltriFam = DatiAnagrafe.NumeroAltriFam

            CAV_CalcoloTasse_Dll.CodiceTipoLavoro(True) = "Pens"
            CAV_CalcoloTasse_Dll.Ricalcola()
            Dim _ImpIrpefLordo As Decimal = CAV_CalcoloTasse_Dll.ImpIrpefLordo
            ' IrpefSuPensione keeps the yearly net IRPEF; the deduction amounts come out yearly
            ' and are divided by 12 to match the monthly pension figures.
            IrpefSuPensione = CAV_CalcoloTasse_Dll.ImpIrpefNetto

            DetrazLavDipendente = CAV_CalcoloTasse_Dll.DetLavDip_Pens / 12
            DetrazConiuge = CAV_CalcoloTasse_Dll.DetMoglie / 12

            DetrazFigli = CAV_CalcoloTasse_Dll.DetFigli / 12
            DetrazAltriFamiliari = CAV_CalcoloTasse_Dll.DetFam / 12

            ' Starting at 0 means that, in months where no regional tax is computed, nothing is
            ' subtracted from the net pension and the summary row leaves the regional column out.
            IrpefRegionaleMensile = 0

            ''***************************************************************************
            ''Correzione Irpef regionale sulle pensioni 4/3/2024

            ' Il calcolo va fatto solo nel caso in cui si vada in pensione da Febbraio in poi, altrimenti non ho il dato sul 
            ' calcolo mensile dell'irpef regionale.
            Dim MeseIrpefRegionale As Integer = _DataCalcoloEtaTemporanea.Month

            ' The month comes from DatiAnagrafe.DataCalcolo, not from the pension date, and
            ' December is excluded as well as January. The yearly regional tax is spread over 11
            ' months: 1,100 a year becomes 100 a month.
            If MeseIrpefRegionale >= 2 And MeseIrpefRegionale < 12 Then

                IrpefRegionaleMensile = CAV_CalcoloTasse_Dll.CalcoloIrpefRegionale(CodiceRegione.ToString, ImpPensioneTotaleLorda, _DataCalcoloEtaTemporanea)
                IrpefRegionaleMensile /= 11
            End If

            ''***************************************************************************

            ' Conversione dei valori in Valori mensili anziche annuali

            If StipFinaleQuotaA > ValoreErrato Then
                ' Each yearly figure is divided by 12 only when above ValoreErrato, so a figure
                ' not computed on this path keeps the marker rather than becoming -166.67.
                StipFinaleQuotaAMensile = StipFinaleQuotaA / 12
            End If
            If ImpPensQuotaA > ValoreErrato Then
                ImpPensQuotaAMensile = ImpPensQuotaA / 12
            End If
            If StipMedioQuotaB > ValoreErrato Then
                StipMedioQuotaBMensile = StipMedioQuotaB / 12
            End If

            If ImpPensQuotaB > ValoreErrato Then
                ImpPensQuotaBMensile = ImpPensQuotaB / 12
            End If

            If ImpMontanteContributivo > ValoreErrato Then
                ImpMontanteContributivoMensile = ImpMontanteContributivo / 12
            End If
            If ImpPensContributivo > ValoreErrato Then
                ImpPensContributivoMensile = ImpPensContributivo / 12
            End If


            If ImpPensioneTotale > ValoreErrato Then

                ImpPensioneTotaleMensile = ImpPensioneTotale / 12
            End If
            If ImpPensioneTotaleLorda > ValoreErrato Then
                ImpPensioneTotaleLordaMensile = ImpPensioneTotaleLorda / 12
            End If

            If IrpefSuPensione > ValoreErrato Then
                IrpefSuPensioneMensile = IrpefSuPensione / 12
            End If

            ' The monthly net pension starts from the reduced gross and subtracts IRPEF and
            ' regional tax when they are not negative. Example: 12,126 a year is 1,010.50 a month;
            ' with 1,800 yearly IRPEF (150 a month) and no regional tax the net is 860.50.
            ImpPensioneNettaMensile = ImpPensioneTotaleLordaMensile


            If IrpefSuPensioneMensile >= 0 Then
                ImpPensioneNettaMensile -= IrpefSuPensioneMensile
            End If

            If IrpefRegionaleMensile >= 0 Then
                ImpPensioneNettaMensile -= IrpefRegionaleMensile
            End If

            ' AggiungiRigaDsPensione replaces the single summary row; FlagCalcolaPensione = 1 then
            ' marks that a full calculation has completed.
            AggiungiRigaDsPensione()
            FlagCalcolaPensione = 1
            DsCarriera.DatiCarriera.DefaultView.Sort = "DataCorrente"

        Catch ex As Exception
            ' Any exception ends the run with False after MostraErrore; fields already written by
            ' the steps before the failure keep their values.
            MostraErrore(ex, "00", "CalcoloPensione_Normale")
            Return False
        End Try
        Return True

    End Function

    ''' <summary>
    ''' Puts the results back to ValoreErrato, empty text and False before each run. The four
    ''' total-inability fields, CalcoloEffettuato and PensioneConQuota103 are not touched;
    ''' ControllaPossibileAndarePensione sets PensioneConQuota103 to False on every call.
    ''' </summary>
    Friend Sub AzzeraValoriCalcolati()
        NomeTipoPensione = ""
        NomeTipoCalcoloPensione = ""
        PossibilitaPensione = False

        AnniPensione = ValoreErrato

        MesiPensione = ValoreErrato
        MesiMancantiPensione = ValoreErrato


        PercentualeQuotaA = ValoreErrato
        PercentualeQuotaB = ValoreErrato
        PercentualeTotale = ValoreErrato
        PercentualeContributivo = ValoreErrato
        PercentualeOrfani = ValoreErrato
        PercentualeRiduzioneLegge95 = ValoreErrato
        RapportoOreGiorni = ValoreErrato


        StipFinaleQuotaA = ValoreErrato

        StipMedioQuotaB = ValoreErrato
        StipFinaleQuotaB = ValoreErrato
        StipFinaleQuotaBMensile = ValoreErrato

        ImpIIS = ValoreErrato
        ImpPensIIS = ValoreErrato

        ImpPensQuotaA = ValoreErrato

        ImpPensQuotaB = ValoreErrato
        ImpMontanteContributivo = ValoreErrato
        ImpPensQuotaB1 = ValoreErrato
        ImpTotRetributivo = ValoreErrato
        ImpMedInabContributivo = ValoreErrato

        ImpPensContributivo = ValoreErrato


        ImpPensioneTotale = ValoreErrato
        ImpPensioneTotaleLorda = ValoreErrato

        ImpMontanteContributivoInabilita = ValoreErrato
        ImpBasePensionabile = ValoreErrato
        ImpPensionePrivilegiata = ValoreErrato
        ImpBasePartTime = ValoreErrato
        ImpDetrazPartTime = ValoreErrato
        ImpBaseOrfani = ValoreErrato
        ImpAggiuntaOrfani = ValoreErrato

        TipoDetrazioni = ""
        ImpBaseDetrazioni = ValoreErrato
        ImpBaseLegge95 = ValoreErrato
        ImpDetrazLegge95 = ValoreErrato
        ImpPensioneTotaleRidotta = ValoreErrato
        StipMedioFinale = ValoreErrato

        PercStipTotale = ValoreErrato


        MontanteContributiviFigurativo95 = ValoreErrato
        Giornifigurativi9395 = ValoreErrato
        ContribuzioneMediaFigurativa95 = ValoreErrato
        GiorniServizioFine92 = ValoreErrato
        AliquotaMedia92 = ValoreErrato
        GiorniTotaliFigurativi = ValoreErrato
        AliquotaMediaFinale = ValoreErrato

        StipendioBase = ValoreErrato
        ContigenzaBase = ValoreErrato
        AumentoBase = ValoreErrato
        VacanzaBase = ValoreErrato
        AdPersoneBase = ValoreErrato
        Stipendio_18 = ValoreErrato
        DetrazLavDipendente = ValoreErrato
        DetrazConiuge = ValoreErrato
        DetrazFigli = ValoreErrato
        DetrazAltriFamiliari = ValoreErrato
        DetrazTotale = ValoreErrato
        DeduzBase = ValoreErrato
        DeduzFamiliari = ValoreErrato
        IrpefSuPensione = ValoreErrato


        IrpefRegionale = ValoreErrato
        IrpefRegionaleMensile = ValoreErrato
        IrpefLordo = ValoreErrato
        ImpPensioneNetta = ValoreErrato
        ImpPensioneNettaMensile = ValoreErrato

        ImpMontanteContributivoMensile = ValoreErrato


        ImpPensQuotaAMensile = ValoreErrato

        StipFinaleQuotaAMensile = ValoreErrato

        ImpPensQuotaBMensile = ValoreErrato
        StipMedioQuotaBMensile = ValoreErrato


        ImpPensContributivoMensile = ValoreErrato
        ImpPensioneTotaleMensile = ValoreErrato
        ImpPensioneTotaleLordaMensile = ValoreErrato
        IrpefSuPensioneMensile = ValoreErrato

    End Sub

    ''' <summary>
    ''' Genera la stringa relativa al tipo di calcolo Fatto.
    ''' </summary>
    ''' <param name="_FlagCalcolo">Flag del calcolo retributivo imposto</param>
    ''' <param name="_FlagContributivo">-1 calcolo con l'opzione tutto contributivo</param>
    ''' <param name="_FlagTipo">1 = retributivo, 2 = misto, 3 = contributivo</param>
    ''' <param name="_Anni95"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Scegli_TipoCalcolo(_FlagCalcolo As Boolean, _FlagContributivo As Integer, _FlagTipo As Integer, _Anni95 As Integer, Optional _Flagquota103 As Boolean = False) As String
        ' The all-contributory text wins over the method text, with a Quota 103 prefix when that
        ' option is on. Otherwise _FlagTipo 1, 2 or 3 picks the retributive, mixed or contributive
        ' text, each ending with the years counted by 1995, so 14 years gives "... nel 95 = 14".
        If _FlagContributivo = -1 Then
            If _Flagquota103 Then
                Scegli_TipoCalcolo = "QUOTA 103 - Calcolo fatto con l'opzione TUTTO Contributivo "
            Else
                Scegli_TipoCalcolo = " Calcolo fatto con l'opzione TUTTO Contributivo "
            End If

        Else
            If _FlagCalcolo = 1 Then
                Scegli_TipoCalcolo = "Calcolo effettuato con il metodo Retributivo -Imposto- Anni utili alla pensione nel 95 = " & Trim(CStr(_Anni95))

            ElseIf _FlagTipo = 1 Then
                Scegli_TipoCalcolo = "Calcolo effettuato con il metodo Retributivo - Anni utili alla pensione nel 95 = " & Trim(CStr(_Anni95))

            ElseIf _FlagTipo = 2 Then
                Scegli_TipoCalcolo = "Calcolo effettuato in modo Misto - Anni utili alla pensione nel 95 =  " & Trim(CStr(_Anni95))

            ElseIf _FlagTipo = 3 Then
                Scegli_TipoCalcolo = "Calcolo effettuato con il metodo Contributivo - Anni utili alla pensione nel 95 = " & Trim(CStr(_Anni95))

            Else
                Scegli_TipoCalcolo = ""
            End If
        End If

    End Function

    ''' <summary>
    ''' Questo imponibile è calcolato considerando le rivalutazioni del PIL e aggiungendo i figurativi alla data 31 dicembre 1995
    ''' </summary>
    ''' <param name="FlagTipo"></param>
    ''' <param name="MesiPensione92"></param>
    ''' <param name="MesiPensione95"></param>
    ''' <param name="DataOpzione"></param>
    ''' <param name="DataInizioCarriera"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ImpMontanteContributivoFigurativo95_Riepilogo(ByVal FlagTipo As Integer, ByVal MesiPensione92 As Integer,
                               ByVal MesiPensione95 As Integer, ByVal DataOpzione As Date, ByVal DataInizioCarriera As Date, ByVal Stato As Integer) As Decimal
        Dim _GiorniPeriodi As Integer

        ' Any runtime error jumps to chk, which shows it and returns -1. That covers an empty
        ' salary table, a year with no salary rows, where Compute yields DBNull, and a window with
        ' no counted days.
        On Error GoTo chk

        Dim AnniPensione92 As Integer = MesiPensione92 \ 12
        Dim AnniContributivo As Integer
        Dim DataContributivo As Date
        Dim MesiContributivo As Integer
        Dim DataLimite As Date = #12/31/1995#
        Dim AnniTotali As Integer
        Dim AnnoLimite As Integer
        Dim AnnoOpzione As Integer

        Dim AnnoMontante As Integer
        Dim MeseMontante As Integer

        Dim MontanteSommato As Decimal
        Dim MontanteRivalutato As Decimal
        Dim _SommaPrecedenteMontante As Decimal
        Dim _ContribuzioneMediaFigurativa95 As Decimal

        Dim DataAmm As Date
        Dim DataLimAmm As Date

        Dim _SommaAliquotaMedia As Single
        Dim _CoeffDiContribuzione As Single
        Dim _AliquotaMedia_OrdinariaCassa As Single
        Dim _MontanteContributAliquotaMedia95 As Single
        Dim _ContribuzioneAliquotaMedia92 As Single
        Dim AnnoAliquota As Integer

        Dim _GiorniTotaliFigurativi As Integer
        Dim _GiorniServizio92 As Integer

        ' The diagnostic fields on VbAvvioPensione.CAV_CalcoloPensione go back to ValoreErrato
        ' first, so after an early -1 they do not show figures from an earlier run.
        VbAvvioPensione.CAV_CalcoloPensione.MontanteContributiviFigurativo95 = VbAvvioPensione.CAV_CalcoloPensione.ValoreErrato
        VbAvvioPensione.CAV_CalcoloPensione.Giornifigurativi9395 = VbAvvioPensione.CAV_CalcoloPensione.ValoreErrato
        VbAvvioPensione.CAV_CalcoloPensione.ContribuzioneMediaFigurativa95 = VbAvvioPensione.CAV_CalcoloPensione.ValoreErrato
        VbAvvioPensione.CAV_CalcoloPensione.GiorniServizioFine92 = VbAvvioPensione.CAV_CalcoloPensione.ValoreErrato
        VbAvvioPensione.CAV_CalcoloPensione.AliquotaMedia92 = VbAvvioPensione.CAV_CalcoloPensione.ValoreErrato
        VbAvvioPensione.CAV_CalcoloPensione.GiorniTotaliFigurativi = VbAvvioPensione.CAV_CalcoloPensione.ValoreErrato
        VbAvvioPensione.CAV_CalcoloPensione.AliquotaMediaFinale = VbAvvioPensione.CAV_CalcoloPensione.ValoreErrato

        ' Calcolo dei mesi figurativi necessari per ottenere il montante contributivo iniziale al 1/1/1996
        If FlagTipo = 1 Then
            ' The window length is in months despite the name: 120 when FlagTipo is 1, otherwise
            ' 18 with at least 15 years by 1992 and 36 with fewer. The main routine passes 2.
            AnniContributivo = 10 * 12
        Else
            If AnniPensione92 >= 15 Then
                AnniContributivo = 6 * 3
            Else
                AnniContributivo = 6 * 6
            End If
        End If

        ' The window ends with 1995 and starts that many months before 1 January 1996: 36 months
        ' give 1 January 1993, 18 months give 1 July 1994.
        DataContributivo = DateAdd("m", -AnniContributivo, CDate(#12/31/1995#).AddDays(1))
        ' The first salary row must fall no later than the window start, otherwise no figurative montante
        ' is built. The caller treats -1, like any value of 0 or below, as a failure.
        If DataContributivo < DateSerial(VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Rows(0).Item("Anno"), VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Rows(0).Item("Mese"), 1) Then

            MsgBox("Data Inizio Stipendi troppo recente - Non è stato calcolato il montante figurativo", MsgBoxStyle.Critical, "Calcolo montante contributivo")
            Return -1
        End If

        AnniTotali = Year(DataContributivo)
        MesiContributivo = Month(DataContributivo)
        AnnoMontante = AnniTotali
        MeseMontante = MesiContributivo

        MontanteSommato = 0
        _SommaPrecedenteMontante = 0

        ' One pass per year from the window start year through 1995. The first year keeps only
        ' months from the start month, 1995 keeps months up to December, other years keep all
        ' rows; each pass adds one row to MontanteContriButivoFigurativo95.
        While AnnoMontante <= DataLimite.Year
            DataAmm = DateSerial(AnnoMontante, 1, 1)
            DataLimAmm = DateSerial(AnnoMontante, 12, 31)

            Dim _Select As String = "Anno = " & AnnoMontante & ""

            If AnnoMontante = DataContributivo.Year Then

                DataAmm = DataContributivo
                _Select = "Anno = " & AnnoMontante & " and mese >= " & DataAmm.Month & ""

            ElseIf AnnoMontante = DataLimite.Year Then
                DataLimAmm = DataLimite
                _Select = "Anno = " & AnnoMontante & "  and Mese <= " & DataLimAmm.Month & ""

            ElseIf AnnoMontante > DataLimite.Year Then
                Exit While
            End If

            MontanteRivalutato = 0
            Dim _MyRowMontante As DataRow
            _MyRowMontante = VbAvvioPensione.DsPensione.MontanteContriButivoFigurativo95.NewRow
            ' The year's salary is the sum of Totale plus the sum of Contingenza over the filtered
            ' rows.
            Dim _SommaMese As Decimal = VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Compute("Sum(Totale)", _Select)
            Dim _SommaContigenza As Decimal = VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Compute("Sum(Contingenza)", _Select)
            _SommaMese += _SommaContigenza
            _MyRowMontante("Anno") = AnnoMontante
            _MyRowMontante("ImpRetrAnnoCorrente") = _SommaMese

            ' Calcolo il numero di giorni
            Dim Periodo As Integer

            ' Days from the first of the start month to 1 January of the next year (day 32 of
            ' December rolls over), cut down to whole 30-day blocks: from 1 July 1994 that is 184
            ' days, kept as 180; a full year of 365 becomes 360.
            Periodo = DateDiff("d", DateSerial(AnnoMontante, MeseMontante, 1), DateSerial(AnnoMontante, 12, 32))
            If Periodo < 0 Then
                Periodo = 0
            Else
                Periodo = (Periodo \ 30) * 30
                MesiContributivo = 1
                AnniTotali = AnnoMontante + 1
            End If
            _MyRowMontante("NumeroGiorni") = Periodo
            Dim _PIL As Single
            _PIL = VBLeggeArchivi.PILIndice(AnnoMontante)
            Dim _CoeffContributivoMontante As Single
            _CoeffContributivoMontante = VBLeggeArchivi.AliquotaContribuzione(AnnoMontante, "LavDip_Statali")
            _MyRowMontante("PIL") = _PIL
            _MyRowMontante("AliquotaContribuzione") = _CoeffContributivoMontante
            _MyRowMontante("MontanteAnniPrecedenti") = _SommaPrecedenteMontante

            ' The montante built so far is revalued with the year's PIL index, or carried over
            ' unchanged when the index is 0, before this year's contribution is added.
            If _PIL <> 0 Then

                MontanteRivalutato = MontanteSommato * _PIL
            Else
                MontanteRivalutato = MontanteSommato
            End If

            _MyRowMontante("MontanteContrRivalutato") = MontanteRivalutato
            Dim _ImporMontantePeriodo As Decimal
            ' This year's contribution is days times the year's salary sum times the rate in
            ' percent. Example: 180 days, 10,000 and 30 percent give 540,000; next year a PIL
            ' index of 1.05 lifts that to 567,000, and 360 days on 21,000 add 2,268,000, for
            ' 2,835,000.
            _ImporMontantePeriodo = Periodo * _SommaMese * _CoeffContributivoMontante / 100
            _MyRowMontante("MontanteContrAnnoCorrente") = _ImporMontantePeriodo
            _SommaPrecedenteMontante = _ImporMontantePeriodo + MontanteRivalutato
            _MyRowMontante("MontanteCompRivalutato") = _SommaPrecedenteMontante
            MontanteSommato = _SommaPrecedenteMontante
            _GiorniPeriodi += Periodo
            VbAvvioPensione.DsPensione.MontanteContriButivoFigurativo95.Rows.Add(_MyRowMontante)
            AnnoMontante += 1
            MeseMontante = 1

            If AnnoMontante > 1995 Then
                Exit While
            End If

        End While

        ' Dividing by all counted days turns the total into a daily average: 2,835,000 over 540
        ' days is 5,250.
        _SommaPrecedenteMontante = _SommaPrecedenteMontante / _GiorniPeriodi

        ' Modifiche del 20/12/2011
        ' Calcolo della media di contribuzione degli ultimi 10 anni

        AnnoOpzione = Year(DataOpzione)
        ' Average contribution rate over the ten years ending with the option year, for example
        ' 2003 to 2012 for an option in 2012.
        AnniTotali = AnnoOpzione - 9
        _SommaAliquotaMedia = 0

        For AnnoAliquota = AnniTotali To AnnoOpzione
            _CoeffDiContribuzione = VBLeggeArchivi.AliquotaContribuzione(AnnoAliquota, "LavDip_Statali")

            _SommaAliquotaMedia += _CoeffDiContribuzione
        Next

        _MontanteContributAliquotaMedia95 = _SommaAliquotaMedia / 10

        ' Media calcolata sugli anni di servizio fino al 1992

        AnniTotali = 1993 - AnniPensione92
        ' The second average takes one year for each whole year served by 1992, ending with 1992:
        ' 12 years span 1981 to 1992 and the sum is divided by 12.
        AnnoLimite = 1992
        _SommaAliquotaMedia = 0

        For AnnoAliquota = AnniTotali To AnnoLimite
            _AliquotaMedia_OrdinariaCassa = VBLeggeArchivi.AliquotaContribuzione(AnnoAliquota, "LavDip_Statali")
            _SommaAliquotaMedia = _SommaAliquotaMedia + _AliquotaMedia_OrdinariaCassa

        Next
        _ContribuzioneAliquotaMedia92 = _SommaAliquotaMedia / (1 + AnnoLimite - AnniTotali)


        ' Calcolo della percentuale da attribuire ai figurativi

        _GiorniTotaliFigurativi = AnniContributivo * 30
        ' Months become 30-day days. The daily average is multiplied by the window days plus the
        ' 1992 service days weighted by the ratio of the two average rates, then divided by 360.
        ' Example: 5,250 with 36 months (1,080 days) and 144 months by 1992 (4,320 days) at a
        ' ratio of 30 to 32 (4,050 days) gives 5,250 × 5,130 / 360 = 74,812.50.
        _GiorniServizio92 = MesiPensione92 * 30
        _ContribuzioneMediaFigurativa95 = _SommaPrecedenteMontante
        _SommaPrecedenteMontante = _SommaPrecedenteMontante * (_GiorniTotaliFigurativi + _ContribuzioneAliquotaMedia92 / _MontanteContributAliquotaMedia95 * _GiorniServizio92) / 360

        ' GiorniTotaliFigurativi receives the days counted in the yearly loop, while
        ' Giornifigurativi9395 receives the window months times 30.
        VbAvvioPensione.CAV_CalcoloPensione.MontanteContributiviFigurativo95 = _SommaPrecedenteMontante
        VbAvvioPensione.CAV_CalcoloPensione.Giornifigurativi9395 = _GiorniTotaliFigurativi
        VbAvvioPensione.CAV_CalcoloPensione.ContribuzioneMediaFigurativa95 = _ContribuzioneMediaFigurativa95
        VbAvvioPensione.CAV_CalcoloPensione.GiorniServizioFine92 = _GiorniServizio92
        VbAvvioPensione.CAV_CalcoloPensione.AliquotaMedia92 = _ContribuzioneAliquotaMedia92
        VbAvvioPensione.CAV_CalcoloPensione.GiorniTotaliFigurativi = _GiorniPeriodi
        VbAvvioPensione.CAV_CalcoloPensione.AliquotaMediaFinale = _MontanteContributAliquotaMedia95

        ImpMontanteContributivoFigurativo95_Riepilogo = _SommaPrecedenteMontante
        Exit Function

' Any error is shown and the function returns -1, which the caller treats as a failure.
chk:
        ShowError()
        ImpMontanteContributivoFigurativo95_Riepilogo = -1
        Exit Function

    End Function
    ''' <summary>
    ''' ritorna la percentuale di riduzione della pensione prima dei 57 anni. Come parametro passa gli anni di pensionamento per vedere se è prevista
    ''' La riduzione.
    ''' </summary>
    ''' <param name="MesiPensione">mesi di anzianità complessiva di servizio</param>
    ''' <param name="Etautente">Anni di età del utente nella data evento</param>
    ''' <param name="DataPensionamento">Data del pensionamento relativa all'evento</param>
    ''' <param name="FlagTipoCalcolo">0 applica i limiti previsti dal 2008</param>
    ''' <returns>una Integer rappresentante la percentuale di Riduzione da applicare</returns>
    ''' <remarks></remarks>
    Private Function Perc_Rid(ByVal MesiPensione As Integer, ByVal Etautente As Integer, ByVal DataPensionamento As Date, ByVal FlagTipoCalcolo As Integer) As Integer
        Dim AnniPens As Integer
        Dim PercRid98 As Single
        Dim PercRid37 As Single
        Dim PercRid99 As Single
        Dim AnniPensNeeded As Integer
        Dim AnniPensPossibili37 As Integer
        Dim _RidSolo37 As Integer

        Dim AnnoDataPensione As Integer = DataPensionamento.Year
        Dim AnniPensionamento As Integer = AnnoDataPensione

        Dim _sesso As String
        Dim _AnniPensione92 As Integer
        Dim _CodiceTipoPensione As String

        _sesso = DatiAnagrafe.Sesso

        _AnniPensione92 = CAV_DatiCalcolati.AnniPensione92

        ' precalcoli sugli anni e mesi
        AnniPens = MesiPensione \ 12
        ' The parameter is reused for the leftover months: 367 months give 30 years and 7, which
        ' the later branches may round up to 31.
        MesiPensione = MesiPensione Mod 12

        _CodiceTipoPensione = DatiAnagrafe.CodiceTipoPensione

        ' The type code is read from DatiAnagrafe with exact case. The special types give no
        ' reduction, an age under 30 is treated as uncertain and reduced on the years missing to
        ' 35, and 40 or more years give 0; these tests come before any date rule.
        If _CodiceTipoPensione = "InT" Then
            NomeTipoPensione = " Pensione di invalidità totale "
            Perc_Rid = 0
        ElseIf _CodiceTipoPensione = "Vec" Then
            NomeTipoPensione = " Pensione di vecchiaia "
            Perc_Rid = 0
        ElseIf _CodiceTipoPensione = "InM" Then
            NomeTipoPensione = " Pensione di inidoneità alla mansione"
            Perc_Rid = 0

        ElseIf _CodiceTipoPensione = "Pr1" Then
            NomeTipoPensione = " Pensione privilegiata di I categoria"
            Perc_Rid = 0

        ElseIf _CodiceTipoPensione = "Pr2" Then
            NomeTipoPensione = " Pensione privilegiata di II categoria"
            Perc_Rid = 0

        ElseIf Etautente < 30 Then
            NomeTipoPensione = "Età incerta - Calcolo fatto per anzianità con riduzioni a 35 "
            VecchiaPossibilita(AnniPens, PercRid99)
            Perc_Rid = PercRid99

        ElseIf AnniPens >= 40 Then
            NomeTipoPensione = "Calcolo fatto per anzianità"
            Perc_Rid = 0

        ElseIf FlagTipoCalcolo = 0 And DataPensionamento >= DateSerial(2008, 1, 1) Then

            ' From 2008 with flag 0 the date picks the threshold: before 2010 age 58 with 35
            ' years; through 1 January 2011 age 59 and age plus years at least 95; through 2012
            ' age 60 and 96; from 2013 age 61 and 97. Example: in 2012, age 60 with 36 years sums
            ' to 96 and returns 0.
            Select Case DataPensionamento
                Case Is < DateSerial(2010, 1, 1)
                    If Etautente >= 58 And AnniPens >= 35 Then
                        NomeTipoPensione = "Calcolo fatto per anzianità senza riduzioni"
                        Perc_Rid = 0
                        Exit Function
                    End If
                Case DateSerial(2010, 1, 1) To DateSerial(2011, 1, 1)
                    If Etautente >= 59 And AnniPens + Etautente >= 95 Then
                        NomeTipoPensione = "Calcolo fatto per anzianità senza riduzioni"
                        Perc_Rid = 0
                        Exit Function
                    End If

                Case DateSerial(2011, 1, 1) To DateSerial(2013, 1, 1).AddDays(-1)
                    If Etautente >= 60 And AnniPens + Etautente >= 96 Then
                        NomeTipoPensione = "Calcolo fatto per anzianità senza riduzioni"
                        Perc_Rid = 0
                        Exit Function
                    End If

                Case Is >= DateSerial(2013, 1, 1)
                    If Etautente >= 61 And AnniPens + Etautente >= 97 Then
                        NomeTipoPensione = "Calcolo fatto per anzianità senza riduzioni"
                        Perc_Rid = 0
                        Exit Function
                    End If
            End Select
            NomeTipoPensione = "Non si può andare - Calcolo fatto per anzianità"
            PercRid98 = 0
            VecchiaPossibilita(AnniPens, Perc_Rid)
            Perc_Rid = PercRid98

        ElseIf AnnoDataPensione >= 1998 And _CodiceTipoPensione <> "Con" Then

            ' Inizio per il 98 e le anzianità minori di 40

            If MesiPensione >= 8 Then
                AnniPens = AnniPens + 1
            End If
            ' With at least 8 leftover months the years were rounded up, so 34 and 9 count as 35.
            ' The table gives, by pension year, the age needed with 35 years and the years that
            ' are enough at any age; years after 2013 fall to Case Else.
            Select Case AnnoDataPensione
                Case 1998
                    AnniPensNeeded = 53
                    AnniPensPossibili37 = 36

                Case 1999
                    AnniPensNeeded = 53
                    AnniPensPossibili37 = 37

                Case 2000
                    AnniPensNeeded = 54
                    AnniPensPossibili37 = 37

                Case 2001
                    AnniPensNeeded = 55
                    AnniPensPossibili37 = 37

                Case 2002
                    AnniPensNeeded = 55
                    AnniPensPossibili37 = 37

                Case 2003
                    AnniPensNeeded = 56
                    AnniPensPossibili37 = 37

                Case 2004
                    AnniPensNeeded = 56
                    AnniPensPossibili37 = 38

                Case 2005
                    AnniPensNeeded = 56
                    AnniPensPossibili37 = 38

                Case 2006
                    AnniPensNeeded = 57
                    AnniPensPossibili37 = 39

                Case 2007
                    AnniPensNeeded = 57
                    AnniPensPossibili37 = 39

                Case 2008
                    AnniPensNeeded = 57
                    AnniPensPossibili37 = 40

                Case 2009
                    AnniPensNeeded = 60
                    AnniPensPossibili37 = 40

                Case 2010, 2011, 2012, 2013
                    AnniPensNeeded = 61
                    AnniPensPossibili37 = 40

                Case Else
                    AnniPensNeeded = 62
                    AnniPensPossibili37 = 40

            End Select

            ' Example for 2003: age 56 with 35 years, or 37 years at any age, gives 0; age 54 with
            ' 33 years falls to VecchiaPossibilita, which returns 3 for 2 years short of 35.
            If Etautente >= AnniPensNeeded And AnniPens >= 35 Then
                NomeTipoPensione = "Calcolo fatto per anzianità senza riduzioni"
                Perc_Rid = 0

            ElseIf AnniPens >= AnniPensPossibili37 Then
                NomeTipoPensione = "Calcolo fatto per anzianità senza riduzioni"
                Perc_Rid = 0

            Else
                NomeTipoPensione = "Non si può andare - Calcolo fatto per anzianità con riduzioni"
                Dim PercRidAnz As Single = 0
                VecchiaPossibilita(AnniPens, PercRidAnz)
                Perc_Rid = PercRidAnz
            End If

        Else

            ' This branch covers pension years before 1998 and records of type Con. Six leftover
            ' months round the years up, and the age needed with 35 years is 52 plus half the
            ' years since 1996, rounded down: 1997 gives 52, 1998 and 1999 give 53.
            If MesiPensione >= 6 Then
                AnniPens = AnniPens + 1
            End If

            ' formula pari a INT ( ( Anni  - 1996 ) / 2 + 0.1)  + 52
            AnniPensNeeded = Int((AnniPensionamento - 1996) / 2 + 0.1) + 52

            If Etautente >= AnniPensNeeded And AnniPens >= 35 Then
                NomeTipoPensione = "Calcolo fatto per anzianità, età > 52 + anzianita >35 e < 40 1p"
                Perc_Rid = 0
            Else
                ' Failing that, service alone is enough, from 36 years in 1996–1998 rising to 40
                ' from 2008.
                Select Case AnniPensionamento
                    Case 1996 To 1998
                        AnniPensNeeded = 36
                    Case 1999 To 2003
                        AnniPensNeeded = 37
                    Case 2004, 2005
                        AnniPensNeeded = 38
                    Case 2006, 2007
                        AnniPensNeeded = 39
                    Case Is >= 2008
                        AnniPensNeeded = 40
                End Select

                If AnniPens >= AnniPensNeeded Then
                    NomeTipoPensione = "In pensione per anzianità, prescindendo da età 2p"
                    Perc_Rid = 0
                Else
                    Select Case AnniPensionamento
                        Case 1996
                            AnniPensNeeded = 52
                        Case 1997
                            AnniPensNeeded = 52
                        Case 1998
                            AnniPensNeeded = 53
                        Case 1999
                            AnniPensNeeded = 53
                        Case 2000
                            AnniPensNeeded = 54
                        Case 2001
                            AnniPensNeeded = 54
                        Case 2002
                            AnniPensNeeded = 55
                        Case 2003
                            AnniPensNeeded = 55
                        Case 2004
                            AnniPensNeeded = 56
                        Case 2005
                            AnniPensNeeded = 56
                        Case 2006
                            AnniPensNeeded = 57
                        Case 2007
                            AnniPensNeeded = 57
                        Case 2008
                            AnniPensNeeded = 58
                        Case 2009
                            AnniPensNeeded = 60
                        Case 2010 To 2013
                            AnniPensNeeded = 61
                        Case Is > 2013
                            AnniPensNeeded = 62
                    End Select

                    ' _RidSolo37 is an age floor built from the years served by 1992: 10 years
                    ' give 10 + CInt(22.48) = 32, 18 give 22, and 25 would give 14, which is
                    ' raised to the minimum of 20.
                    _RidSolo37 = _AnniPensione92 + CInt((20 - _AnniPensione92) * 2.25 - 0.02)
                    If _RidSolo37 < 20 Then
                        _RidSolo37 = 20
                    End If

                    ' The age test here uses DatiAnagrafe.EtaAnniDataPensione through Val, not the
                    ' Etautente argument. When both the yearly age and that floor are met the
                    ' reduction counts the years missing to 35; otherwise the 37-year scale of
                    ' Possibilita37 is tried.
                    If AnniPensNeeded <= Etautente And Val(DatiAnagrafe.EtaAnniDataPensione) >= _RidSolo37 Then
                        Dim PercRidVecchia As Single = 0
                        VecchiaPossibilita(AnniPens, PercRidVecchia)
                        NomeTipoPensione = "Calcolo fatto per anzianità, riduzione per anzianità < 35 3p"
                        Perc_Rid = PercRidVecchia
                    Else
                        PercRid37 = 0

                        ' When Possibilita37 finds no band for the year and service it returns
                        ' False, and the 35-year scale fills Perc_Rid through ByRef.
                        If Possibilita37(AnniPensionamento, AnniPens, PercRid37) Then
                            Perc_Rid = PercRid37
                        Else
                            NomeTipoPensione = "Non si può andare - Calcolo fatto per anzianità con riduzioni"
                            VecchiaPossibilita(AnniPens, Perc_Rid)
                        End If
                    End If
                End If
            End If
        End If

    End Function
    ''' <summary>
    ''' verifica la possibilita di ottenere una pensione statale
    ''' </summary>
    ''' <returns>un boolean che sarà True se la pensione è ottenibile a tale data</returns>
    ''' <remarks></remarks>
    Private Function ControllaPossibileAndarePensione(DataPensione As Date, _CodiceTipoPensione As String, ByRef _NometipoPensione As String, ByRef _PossibilitaPensione As Boolean, ByRef _PensioneConQuota103 As Boolean) As Boolean
        Dim TipoAVS As String
        Dim _EtaUtente As Integer

        ' DateDiff with "yyyy" counts calendar-year changes, not birthdays: born in December 1960
        ' and retiring in January 2021 gives 61.
        _EtaUtente = DateDiff("yyyy", DatiAnagrafe.DataNascita, DataPensione)
        ' Defaults are eligible and not Quota 103; the branches only switch them. An age of 30 or
        ' less is treated as uncertain and returns True without checking the type.
        _PossibilitaPensione = True
        _PensioneConQuota103 = False

        If _EtaUtente <= 30 Then
            _NometipoPensione = "Età incerta - Calcolo fatto per anzianità - Anticipata "
        Else
            ' Codes are upper-cased, so "Anz", "ANZ" and "anz" match alike.
            TipoAVS = UCase$(_CodiceTipoPensione)

            Select Case TipoAVS

                Case "ANZ", "ANT"
                    ' For ANZ and ANT the first date reached wins: old age or the ex officio date,
                    ' then early retirement, then the all-contributory option, then Quota 100, 102
                    ' and 103 when their dates are set past DataErrata. Only the plain Quota 103
                    ' branch and the contributory Quota 103 one raise _PensioneConQuota103, which
                    ' later caps the total at five times the yearly minimum.
                    If DataPensione >= DatiAnagrafe.C_DatePensionamento.DataPensioneVecchiaia Or DataPensione >= C_DatiCalcolati.DataPensionedufficio Then
                        _NometipoPensione = " Pensione di vecchiaia  "
                    ElseIf DataPensione >= DatiAnagrafe.C_DatePensionamento.DataPensioneAnticipata Then
                        _NometipoPensione = "Calcolo fatto per anzianità nessuna riduzione "
                    ElseIf DatiAnagrafe.OpzioneTuttoContributivo = True Then
                        ' The all-contributory option is only for women and only after
                        ' DataOpzioneDonna; failing either marks the pension not possible, but the
                        ' function still returns True and the calculation runs.
                        If DatiAnagrafe.Sesso <> "F" Then
                            _PossibilitaPensione = False
                            _NometipoPensione = "La pensione tutto contributivo è prevista solo per le donne "
                        ElseIf DataPensione <= C_DatiCalcolati.DataOpzioneDonna Then
                            _PossibilitaPensione = False
                            _NometipoPensione = "Opzione donna non maturata - Calcolo comunque effettuato "
                        End If
                    ElseIf DatiAnagrafe.C_DatePensionamento.DataPensioneQuota100 > DataErrata And DataPensione >= DatiAnagrafe.C_DatePensionamento.DataPensioneQuota100 Then
                        _NometipoPensione = "Calcolo fatto per anzianità con quota 100 "
                    ElseIf DatiAnagrafe.C_DatePensionamento.DataPensioneQuota102 > DataErrata And DataPensione >= DatiAnagrafe.C_DatePensionamento.DataPensioneQuota102 Then
                        _NometipoPensione = "Calcolo fatto per anzianità con quota 102 "
                    ElseIf DatiAnagrafe.C_DatePensionamento.DataPensioneQuota103 > DataErrata And DataPensione >= DatiAnagrafe.C_DatePensionamento.DataPensioneQuota103 Then
                        _NometipoPensione = "Calcolo fatto per anzianità con quota 103 "
                        _PensioneConQuota103 = True

                    ElseIf DatiAnagrafe.C_DatePensionamento.DataPensioneQuota103_Contributivo > DataErrata Then
                        ' Contributory Quota 103 counts from 1 January of the year of its date and
                        ' also needs OpzioneQuota103 on.
                        If DataPensione >= DateSerial(DatiAnagrafe.C_DatePensionamento.DataPensioneQuota103_Contributivo.Year, 1, 1) Then
                            ' in questo caso non deve essere il noMinimo a contare ma proprio il valore della quota che è fisso a 103
                            If DatiAnagrafe.OpzioneQuota103 Then
                                _NometipoPensione = "Calcolo fatto per anzianità con quota 103 - Tutto Contributivo "
                                _PensioneConQuota103 = True
                            End If
                        End If

                    Else
                        _PossibilitaPensione = False
                        _NometipoPensione = "Non si può andare - Calcolo fatto per anzianità"
                    End If
                Case "INT"
                    _NometipoPensione = " Pensione di invalidità totale "
                Case "VEC"
                    _NometipoPensione = " Pensione di vecchiaia - Scelta"
                Case "INM"
                    _NometipoPensione = " Pensione di inidoneità alla mansione totale "
                Case "PR1"
                    _NometipoPensione = " Pensione privilegiata di I categoria"
                Case "PR2"
                    _NometipoPensione = " Pensione privilegiata di II categoria"
                ' Any other code returns False, and the main routine stops with no amounts.
                Case Else
                    _PossibilitaPensione = False
                    _NometipoPensione = "Non si può andare - Nessun calcolo "
                    Return False
            End Select
        End If

        Return True
    End Function

    ''' <summary>
    ''' calcola l'importo della parte retributiva sulla quota A
    ''' </summary>
    ''' <param name="_DataCessazione">Data di cessazione a cui si riferisce lo stipendio utilizzato</param>
    ''' <param name="_PercQuotaA">Percentuale della Quota A</param>
    ''' <returns>
    ''' ImpPenQuotaA: Valore Decimal dell'importo lordo della quota A da calcolare dalla percentuale
    ''' </returns>
    ''' <remarks></remarks>
    Private Function ImpPensQuotaA_0(ByVal _DataCessazione As Date, ByVal _PercQuotaA As Single,
                                   ByRef _Stipendio_QuotaA As Decimal, ByRef _ContingenzaFinale As Decimal) As Decimal


        '_PercQuotaA lo ricevo dal chiamante
        If _PercQuotaA < 0 Then
            ' -1000 flags a negative percentage or a missing salary row; the caller's total skips
            ' it because it is negative. A zero percentage returns 0 without reading salaries, so
            ' StipFinaleQuotaA keeps its reset value.
            ImpPensQuotaA_0 = -1000
            Exit Function
        ElseIf _PercQuotaA = 0 Then
            ImpPensQuotaA_0 = 0
            Exit Function

        End If

        ' Only the cessation month is read; with several rows for that month the first one
        ' returned by Select is used.
        Dim _Select As String = "Anno = " & _DataCessazione.Year & " and mese =" & _DataCessazione.Month & ""

        Dim _StipendioQuotaA As Decimal
        Dim _MyRowArray() As DataRow

        'Cerco lo stipendio globale nella data di cessazione
        _MyRowArray = VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Select(_Select)
        If _MyRowArray.Length = 0 Then
            ImpPensQuotaA_0 = -1000
            Exit Function

        End If

        ' Monthly Totale and Contingenza become yearly amounts by multiplying by 12.
        _StipendioQuotaA = _MyRowArray(0)("Totale") * 12

        _ContingenzaFinale = _MyRowArray(0)("Contingenza") * 12
        Dim _StipFinaleQuotaA As Decimal = _StipendioQuotaA

        ' The yearly base adds 18 percent to Totale and then the contingency, rounded to cents.
        ' Example: 2,000 a month Totale and 500 contingency give 24,000 × 1.18 + 6,000 = 34,320;
        ' at 44 percent quota A is 15,100.80.
        _Stipendio_QuotaA = Math.Round(_StipendioQuotaA * 1.18 + _ContingenzaFinale, 2)
        VbAvvioPensione.CAV_CalcoloPensione.StipendioBase = _MyRowArray(0)("Stipendio") * 12
        VbAvvioPensione.CAV_CalcoloPensione.ContigenzaBase = _ContingenzaFinale

        VbAvvioPensione.CAV_CalcoloPensione.AumentoBase = _MyRowArray(0)("Aumento") * 12
        VbAvvioPensione.CAV_CalcoloPensione.VacanzaBase = _MyRowArray(0)("Vacanza") * 12
        VbAvvioPensione.CAV_CalcoloPensione.AdPersoneBase = _MyRowArray(0)("AdPersonam") * 12
        VbAvvioPensione.CAV_CalcoloPensione.Stipendio_18 = _StipendioQuotaA * 0.18
        If _MyRowArray(0)("AdPersonam") > ValoreErrato Then

            VbAvvioPensione.CAV_CalcoloPensione.AdPersoneBase = _MyRowArray(0)("AdPersonam") * 12

        End If

        ImpPensQuotaA_0 = Math.Round(_Stipendio_QuotaA * _PercQuotaA / 100, 2)

    End Function

    ''' <summary>
    ''' Calcola l'importo della pensione per la quota B sulla base dello stipendio medio
    ''' </summary>
    ''' <param name="_DataCessazione"></param>
    ''' <param name="_PercQuotaB"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ImpPensQuotaB_0(ByVal _DataInizialeMedio As Date, ByVal _DataCessazione As Date,
                                   ByVal _DataFineRetributivo As Date, ByVal _TipoCalcoloPensione As String,
                                   ByVal _PercQuotaB As Single, ByVal _DiffPercPensFinRet_92 As Single, ByVal _DiffPercDataPens As Single,
                                   ByVal _DiffPercPensTotRetFin_2011 As Single,
                                   ByRef _ImportoPensQuotaBFine2011 As Decimal, ByRef _ImportoPensQuotaBDatapens As Decimal,
        ByRef _ImportoPensQuotaB1 As Decimal, ByVal _MesiDal92 As Integer, ByRef _ImportoMedio As Decimal) As Decimal

        ' A negative quota B percentage returns ValoreErrato and a zero one returns 0, both before
        ' the average salary is computed, so _ImportoMedio and the three partial amounts keep the
        ' caller's values.
        If _PercQuotaB < 0 Then
            ImpPensQuotaB_0 = ValoreErrato
            Exit Function
        ElseIf _PercQuotaB = 0 Then
            ImpPensQuotaB_0 = 0
            Exit Function

        End If

        Dim _ImpPensQuotaB As Decimal

        Dim _importoMedio1 As Decimal = 0

        Dim Stato As Integer = 0
        'Calcolo dell'imponibile pensionabile medio
        _ImportoMedio = ImpStipendioMedio_0(_DataCessazione, _TipoCalcoloPensione, _MesiDal92, _DataInizialeMedio, _importoMedio1, Stato)

        ' Scaling applies to the average before any percentage, so all four amounts below are in
        ' the scaled unit.
        If _DataCessazione < #12/31/2001# Then
            _ImportoMedio *= 1936.27
        End If

        ' importi utilizzati per il calcolo della quota B
        If _DataFineRetributivo > #12/31/1995# Then

            ' The three partial amounts are produced only when the retributive period ends after
            ' 1995, each as the average times its percentage difference, rounded to cents: 30,000
            ' with a difference of 10 gives 3,000.
            _ImportoPensQuotaBFine2011 = Math.Round(_ImportoMedio * 1.0 * _DiffPercPensFinRet_92 / 100, 2)

            _ImportoPensQuotaBDatapens = Math.Round(_ImportoMedio * 1.0 * _DiffPercDataPens / 100, 2)

            _ImportoPensQuotaB1 = Math.Round(_ImportoMedio * 1.0 * _DiffPercPensTotRetFin_2011 / 100, 2)

        End If


        ' Quota B itself uses the full quota B percentage: 30,000 at 26 percent gives 7,800.
        _ImpPensQuotaB = Math.Round(_ImportoMedio * 1.0 * _PercQuotaB / 100, 2)

        ImpPensQuotaB_0 = _ImpPensQuotaB


    End Function

    ''' <summary>
    ''' Builds the revalued average salary over a window ending at cessation, writes one
    ''' ImportiStipendiMedi row per year and one StipendioMedio summary row, and returns the
    ''' average. ByRef arguments are updated: the month count may be capped and _DataIniziale
    ''' receives the window start.
    ''' </summary>
    Private Function ImpStipendioMedio_0(ByRef _DataCessazione As Date, ByVal _TipoCalcoloPensione As String, ByRef _MesiDal92 As Integer, ByRef _DataIniziale As Date, ByRef _ContingenzaFinale As Decimal, Optional Stato As Integer = 0) As Decimal
        Dim MeseFinale As Integer
        Dim AnnoFinale As Integer
        Dim AnnoMeseFinale As String
        Dim AnnoInizioCarriera As Integer
        Dim MeseInizioCarriera As Integer
        Dim DataInizioCarriera As Date
        Dim _DataInizioCarriera As Date
        Dim ImpImponibileTot As Integer
        Dim AnnoMedia As Integer
        Dim IndiceIstatFinale As Single
        Dim TipoCalcoloMedio As String
        Dim MesiComplessivi As Integer
        Dim _SelectString As String
        Dim MyRow As DataRow
        Dim DataAmm As Date
        Dim DataLimAmm As Date

        'Inizio

        On Error GoTo chk

        MsgBar("Calcolo stipendio medio", 1)

        ' An empty salary table returns -1 before any date is read; the first row is taken below
        ' as the earliest salary month.
        If VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Rows.Count = 0 Then
            MsgBar("Impossibile calcolare stipendio medio: mancano stipendi mensili ", 0)
            Return -1
        End If

        ' R averages the last 120 months at most; I, used by the inability path, the last 60,
        ' marking rows as F; M starts on 1 January 1993; any other letter returns 0 with a status
        ' message. Example: cessation on 31 December 2010 with 120 months starts the window on 1
        ' January 2001.
        TipoCalcoloMedio = "N"
        If _TipoCalcoloPensione = "R" Then

            If _MesiDal92 > 120 Then
                _MesiDal92 = 120
            End If

            _DataInizioCarriera = _DataCessazione.AddMonths(-_MesiDal92)
            _DataInizioCarriera = _DataInizioCarriera.AddDays(1)
        Else

            If _TipoCalcoloPensione = "I" Then
                TipoCalcoloMedio = "F"
                If _MesiDal92 > 60 Then
                    _MesiDal92 = 60
                End If
                _DataInizioCarriera = _DataCessazione.AddMonths(-_MesiDal92)
                _DataInizioCarriera = _DataInizioCarriera.AddDays(1)
            Else

                If _TipoCalcoloPensione = "M" Then
                    _DataInizioCarriera = DateSerial(1993, 1, 1)
                Else

                    ' Se nessun caso calza si evita comunque il calcolo
                    MsgBar("Importo Medio non calcolato", 0)

                    Return Nothing
                End If
            End If
        End If

        _DataIniziale = _DataInizioCarriera

        ' Tab_Coef_QuotaB must be filled for the window's years before the loop reads its
        ' IstatFinale and looks years up in it.
        CAV_IndiciIstat.Calcola_Coef_QuotaB(_DataIniziale.Year, _DataCessazione.Year)
        ' The ISTAT grid of the pension breakdown, as ImpStipendioMedio_Inabilita fills it.
        VBCalcoliPensione.TabellaValoriIndiciIstat(_DataIniziale.Year, _DataCessazione.Year)


        ' se la data di inizio è precedente a quella di inizio stipendio la aggiorno con la data reale
        AnnoInizioCarriera = VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Rows(0).Item("Anno")
        MeseInizioCarriera = VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Rows(0).Item("Mese")

        DataInizioCarriera = DateSerial(AnnoInizioCarriera, MeseInizioCarriera, 1)
        ' The window start moves forward to the first salary month when the salaries begin later;
        ' the per-year filter still uses the uncorrected start for the first year's month.
        If DataInizioCarriera > _DataIniziale Then
            _DataIniziale = DataInizioCarriera
        End If


        ' l'indice istat finale viene utilizzato per la rivalutazione
        AnnoFinale = _DataCessazione.Year
        ' Row 0's IstatFinale is the revaluation target for every year.
        IndiceIstatFinale = VbAvvioPensione.CAV_IndiciIstat.Tab_Coef_QuotaB.Rows(0).Item("IstatFinale")

        MesiComplessivi = 0
        ImpImponibileTot = 0

        AnnoMedia = _DataCessazione.Year
        AnnoFinale = _DataIniziale.Year
        MeseFinale = _DataIniziale.Month

        ' One pass per year: the window's first year filters from its start month, the cessation
        ' year up to the cessation month, other years take all rows.
        While AnnoFinale <= AnnoMedia

            DataAmm = DateSerial(AnnoFinale, 1, 1)
            DataLimAmm = DateSerial(AnnoFinale, 12, 31)

            Dim _Select As String = "Anno = " & AnnoFinale
            Dim FlagQuadratura As Integer = -1

            If AnnoFinale = _DataInizioCarriera.Year Then

                DataAmm = _DataInizioCarriera
                _Select = "Anno = " & AnnoFinale & " and mese >= " & DataAmm.Month

            ElseIf AnnoFinale = AnnoMedia Then
                DataLimAmm = _DataCessazione
                _Select = "Anno = " & AnnoFinale & "  and Mese <= " & DataLimAmm.Month & ""
                FlagQuadratura = 0

            ElseIf AnnoFinale > AnnoMedia Then
                Exit While

            End If

            Dim _MyRowArrayAnno() As DataRow
            _MyRowArrayAnno = VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Select(_Select)

            ' NumeroMesi is the row count minus one in every year handled by the first or middle
            ' branch, while the cessation-year branch keeps the full count; the average itself
            ' divides by the real row count, so NumeroMesi only affects the stored summary.
            Dim _NrMesi As Decimal = _MyRowArrayAnno.Length + FlagQuadratura

            MyRow = VbAvvioPensione.DsPensione.ImportiStipendiMedi.NewRow

            Dim _SommaStipendioBase As Decimal = VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Compute("Sum(StipendioBase)", _Select)
            Dim _SommaStipendio As Decimal = VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Compute("Sum(Stipendio)", _Select)
            Dim _SommaImporti As Decimal = VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Compute("Sum(Totale)", _Select)
            Dim _SommanoDiContingenza As Decimal = VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Compute("Sum(Contingenza)", _Select)
            Dim _SommaDiDiciotto As Decimal = VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Compute("Sum(CompensoAggiuntivo)", _Select)
            Dim _SommaDiAltri18 As Decimal = VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Compute("Sum(Maggiore)", _Select)
            Dim _TotaleAnnoConMaggiore18 As Decimal = _SommaImporti + _SommaDiAltri18 + _SommanoDiContingenza

            MyRow("CodiceDipende") = CodiceDipende

            ' questi sono i dati del calcolo media distinto tra retributivo solamente o misto
            MyRow("TipoCalcolo") = TipoCalcoloMedio
            MyRow("Anno") = AnnoFinale
            MyRow("TipoCalcoloMedia") = _TipoCalcoloPensione
            MyRow("NumeroMesi") = _NrMesi

            MyRow("StipendioAnno") = _SommaImporti

            MyRow("Imp18") = _SommaDiAltri18

            MyRow("StipendioCon18") = _SommaImporti + _SommaDiAltri18

            MyRow("IIS") = _SommanoDiContingenza
            MyRow("TotaleAnnoCon18") = _TotaleAnnoConMaggiore18

            Dim _myrowFilter As DataRow


            ' A year missing from Tab_Coef_QuotaB stops the average with a message and returns 0,
            ' which makes quota B 0.
            _myrowFilter = VbAvvioPensione.CAV_IndiciIstat.Tab_Coef_QuotaB.Rows.Find(AnnoFinale)
            If IsNothing(_myrowFilter) Then
                MsgBox("Anno non trovato Calcolo Pensione non effettuato", MsgBoxStyle.Critical, "Attenzione")
                Return Nothing
            End If

            Dim _IndiceIstat_Anno As Single = _myrowFilter.Item("IstatAnno")
            Dim _CoeffAnno As Single = _myrowFilter.Item("CoeffAnno")
            Dim _Rapporto_Istat As Single = _myrowFilter.Item("RapportoIstat")
            ' Revaluation is the final index over the year's index, rounded to four places; the
            ' year's amount is multiplied by its CoeffAnno and by that ratio. Example: 30,000 with
            ' coefficient 1 and ratio 1.1 gives 33,000.
            Dim _CoeffRivalutazione As Single = Math.Round(IndiceIstatFinale / _IndiceIstat_Anno, 4)

            MyRow("IndiceIstatAnno") = _IndiceIstat_Anno
            MyRow("IndiceIstatIniziale") = IndiceIstatFinale
            MyRow("CoefRivalutazione") = _CoeffRivalutazione

            MyRow("PuntoPerAnni") = _CoeffAnno
            Dim ImpMensileTecnico As Decimal

            ' Determinazione dell'importo tecnico 
            ImpMensileTecnico = _TotaleAnnoConMaggiore18 * _CoeffAnno * _CoeffRivalutazione
            MyRow("StipendioRivalutato") = ImpMensileTecnico
            Dim _SommaStipendioAnno As Decimal
            ' StipendioTecnico multiplies that figure by the number of rows found for the year:
            ' 33,000 over 12 rows is 396,000.
            _SommaStipendioAnno = ImpMensileTecnico * _MyRowArrayAnno.Length
            MyRow("StipendioTecnico") = _SommaStipendioAnno

            ' ImpImponibileTot is an Integer, so each running total is rounded to a whole unit and
            ' has to stay within the Integer range.
            ImpImponibileTot = _SommaStipendioAnno + ImpImponibileTot
            MesiComplessivi = MesiComplessivi + _MyRowArrayAnno.Length


            VbAvvioPensione.DsPensione.ImportiStipendiMedi.Rows.Add(MyRow)

            AnnoFinale = AnnoFinale + 1
            MeseFinale = 1

        End While

        _SelectString = "TipoCalcoloMedia = '" & _TipoCalcoloPensione & "'"
        ' These totals cover every ImportiStipendiMedi row with the same calculation letter,
        ' including rows already in the table from earlier calls; they feed only the summary row.
        Dim _ImpComplessivo As Decimal = VbAvvioPensione.DsPensione.ImportiStipendiMedi.Compute("Sum(StipendioTecnico)", _SelectString)
        Dim _MesicomplessiviN As Decimal = VbAvvioPensione.DsPensione.ImportiStipendiMedi.Compute("Sum(Numeromesi)", _SelectString)

        ' assegnazione stipendi finali
        AnnoFinale = _DataCessazione.Year

        MeseFinale = _DataCessazione.Month
        AnnoMeseFinale = "anno = " & AnnoFinale & " and mese = " & MeseFinale & ""
        Dim _MyRowFinal() As DataRow
        _MyRowFinal = VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Select(AnnoMeseFinale)
        ' The cessation-month row must exist: without it the index fails with error 9, which chk
        ' handles by leaving the function before the result is assigned, so 0 is returned.
        _ContingenzaFinale = _MyRowFinal(0)("Contingenza") * 12

        ' Nuova modifica 4 novembre 2013
        Dim _ImportoMedio As Decimal = ImpImponibileTot / MesiComplessivi
        ' The average is the Integer total over the real month count: 396,000 over 12 months gives
        ' 33,000.
        ImpStipendioMedio_0 = _ImportoMedio
        Dim _MyRowStipendioMedio As DataRow
        _MyRowStipendioMedio = VbAvvioPensione.DsPensione.StipendioMedio.NewRow
        _MyRowStipendioMedio("CodiceDipende") = CodiceDipende
        _MyRowStipendioMedio("TipoCalcolo") = TipoCalcoloMedio
        _MyRowStipendioMedio("MesiComplessivi") = _MesicomplessiviN
        _MyRowStipendioMedio("ImportoComplessivoTecnico") = _ImpComplessivo
        _MyRowStipendioMedio("Contingenza") = _ContingenzaFinale
        _MyRowStipendioMedio("ImportoMedio") = _ImportoMedio
        VbAvvioPensione.DsPensione.StipendioMedio.Rows.Add(_MyRowStipendioMedio)


        Exit Function

chk:
        ' Error 9 (subscript out of range) shows the error and leaves the function with whatever
        ' result has been assigned; any other error is shown and execution resumes at the next
        ' statement, so later steps run with the values reached so far.
        Select Case Err.Number
            Case 9
                ShowError()
                Exit Function
            Case Else
        End Select
        ShowError()
        Resume Next

    End Function


    ''' <summary>
    ''' Same window rules, rows and summary as ImpStipendioMedio_0, with its own revaluation: the
    ''' target index is that of the year before cessation, year indexes below 100 are read as 100,
    ''' the ratio is not rounded, and CoeffAnno grows by 1 percent for each year before the year
    ''' preceding cessation.
    ''' </summary>
    Private Function ImpStipendioMedio_Inabilita(ByRef _DataCessazione As Date, ByVal _TipoCalcoloPensione As String, ByRef _MesiDal92 As Integer, ByRef _DataIniziale As Date, ByRef _ContingenzaFinale As Decimal, Optional Stato As Integer = 0) As Decimal
        Dim MeseFinale As Integer
        Dim AnnoFinale As Integer
        Dim AnnoMeseFinale As String
        Dim AnnoInizioCarriera As Integer
        Dim MeseInizioCarriera As Integer
        Dim DataInizioCarriera As Date
        Dim _DataInizioCarriera As Date
        Dim ImpImponibileTot As Integer
        Dim AnnoMedia As Integer
        Dim IndiceIstatFinale As Single
        Dim IndiceIstatFinaleRival As Single
        Dim CoeffAnno As Single
        Dim TipoCalcoloMedio As String
        Dim CoeffRivalutazione As Single
        Dim IndiceIstatAnno As Single
        Dim IndiceIstatRival As Single
        Dim MesiComplessivi As Integer
        Dim _SelectString As String
        Dim MyRow As DataRow
        Dim DataAmm As Date
        Dim DataLimAmm As Date

        'Inizio

        On Error GoTo chk

        MsgBar("Calcolo stipendio medio", 1)

        If VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Rows.Count = 0 Then
            MsgBar("Impossibile calcolare stipendio medio: mancano stipendi mensili ", 0)
            Return -1
        End If

        TipoCalcoloMedio = "N"
        If _TipoCalcoloPensione = "R" Then

            If _MesiDal92 > 120 Then
                _MesiDal92 = 120
            End If

            _DataInizioCarriera = _DataCessazione.AddMonths(-_MesiDal92)
            _DataInizioCarriera = _DataInizioCarriera.AddDays(1)
        Else

            If _TipoCalcoloPensione = "I" Then
                TipoCalcoloMedio = "F"
                If _MesiDal92 > 60 Then
                    _MesiDal92 = 60
                End If
                _DataInizioCarriera = _DataCessazione.AddMonths(-_MesiDal92)
                _DataInizioCarriera = _DataInizioCarriera.AddDays(1)
            Else

                If _TipoCalcoloPensione = "M" Then
                    _DataInizioCarriera = DateSerial(1993, 1, 1)
                Else

                    ' Se nessun caso calza si evita comunque il calcolo
                    MsgBar("Importo Medio non calcolato", 0)

                    Return Nothing
                End If
            End If
        End If

        _DataIniziale = _DataInizioCarriera

        ' se la data di inizio è precedente a quella di inizio stipendio la aggiorno con la data reale
        AnnoInizioCarriera = VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Rows(0).Item("Anno")
        MeseInizioCarriera = VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Rows(0).Item("Mese")

        DataInizioCarriera = DateSerial(AnnoInizioCarriera, MeseInizioCarriera, 1)
        If DataInizioCarriera > _DataIniziale Then
            _DataIniziale = DataInizioCarriera
        End If
        ' estraggo la data finale per rivalutarlo 
        AnnoFinale = _DataCessazione.Year
        ' The target index comes from VBLeggeArchivi for the year before cessation, not from
        ' Tab_Coef_QuotaB.
        IndiceIstatFinale = VBLeggeArchivi.IndiceIstat(AnnoFinale - 1, 0, 0)
        IndiceIstatFinaleRival = CAV_IndiciIstat.Indice_IstatRivalutato(AnnoFinale - 1, False)
        MesiComplessivi = 0
        ImpImponibileTot = 0
        CoeffAnno = 1
        IndiceIstatRival = 0
        AnnoMedia = _DataCessazione.Year
        AnnoFinale = _DataIniziale.Year
        MeseFinale = _DataIniziale.Month
        VBCalcoliPensione.TabellaValoriIndiciIstat(_DataIniziale.Year, _DataCessazione.Year)

        CAV_IndiciIstat.Calcola_Coef_QuotaB(_DataIniziale.Year, _DataCessazione.Year)

        While AnnoFinale <= AnnoMedia

            DataAmm = DateSerial(AnnoFinale, 1, 1)
            DataLimAmm = DateSerial(AnnoFinale, 12, 31)

            Dim _Select As String = "Anno = " & AnnoFinale
            Dim FlagQuadratura As Integer = -1

            If AnnoFinale = _DataInizioCarriera.Year Then

                DataAmm = _DataInizioCarriera
                _Select = "Anno = " & AnnoFinale & " and mese >= " & DataAmm.Month

            ElseIf AnnoFinale = AnnoMedia Then
                DataLimAmm = _DataCessazione
                _Select = "Anno = " & AnnoFinale & "  and Mese <= " & DataLimAmm.Month & ""
                FlagQuadratura = 0

            ElseIf AnnoFinale > AnnoMedia Then
                Exit While

            End If

            ' Example with cessation in 2020: 2020 and 2019 use 1, while 2015 uses 1 + (2019 −
            ' 2015) × 0.01 = 1.04.
            Select Case AnnoFinale
                Case _DataCessazione.Year, _DataCessazione.Year - 1
                    ' Il coeff di rivalutazione degli anni recenti è a 1
                    CoeffAnno = 1
                Case Else
                    ' Per gli anni precedenti il coeff è aumentato dell'1% per anno
                    CoeffAnno = 1 + (_DataCessazione.Year - 1 - AnnoFinale) * 0.01

            End Select

            Dim _MyRowArrayAnno() As DataRow
            _MyRowArrayAnno = VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Select(_Select)

            Dim _NrMesi As Decimal = _MyRowArrayAnno.Length + FlagQuadratura

            MyRow = VbAvvioPensione.DsPensione.ImportiStipendiMedi.NewRow

            Dim _SommaStipendioBase As Decimal = VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Compute("Sum(StipendioBase)", _Select)
            Dim _SommaStipendio As Decimal = VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Compute("Sum(Stipendio)", _Select)
            Dim _SommaImporti As Decimal = VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Compute("Sum(Totale)", _Select)
            Dim _SommanoDiContingenza As Decimal = VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Compute("Sum(Contingenza)", _Select)
            Dim _SommaDiDiciotto As Decimal = VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Compute("Sum(CompensoAggiuntivo)", _Select)
            Dim _SommaDiAltri18 As Decimal = VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Compute("Sum(Maggiore)", _Select)
            Dim _TotaleAnnoConMaggiore18 As Decimal = _SommaImporti + _SommaDiAltri18 + _SommanoDiContingenza

            MyRow("CodiceDipende") = CodiceDipende

            ' questi sono i dati del calcolo media distinto tra retributivo solamente o misto
            MyRow("TipoCalcolo") = TipoCalcoloMedio
            MyRow("Anno") = AnnoFinale
            MyRow("TipoCalcoloMedia") = _TipoCalcoloPensione
            MyRow("NumeroMesi") = _NrMesi

            MyRow("StipendioAnno") = _SommaImporti
            MyRow("Imp18") = _SommaDiAltri18
            MyRow("StipendioCon18") = _SommaImporti + _SommaDiAltri18
            MyRow("IIS") = _SommanoDiContingenza
            MyRow("TotaleAnnoCon18") = _TotaleAnnoConMaggiore18

            IndiceIstatAnno = VBLeggeArchivi.IndiceIstat(AnnoFinale, 0, 0)
            ' 16 giugno 2021
            ' l'indice Istat minimo è stato settato a 100 perchè prima non è possibile rivalutare
            If IndiceIstatAnno < 100 Then
                ' An index of 85 is read as 100 for that year; the marker is put back to 0 at the
                ' end of each pass, so the next year reads its own index.
                IndiceIstatRival = 100
            End If

            If IndiceIstatRival = 0 Then
                IndiceIstatRival = IndiceIstatAnno
            End If

            ' Not rounded: a final index of 110 over a year index of 100 gives exactly 1.1.
            CoeffRivalutazione = IndiceIstatFinale / IndiceIstatRival
            MyRow("IndiceIstatAnno") = IndiceIstatRival
            MyRow("IndiceIstatIniziale") = IndiceIstatFinale
            MyRow("CoefRivalutazione") = CoeffRivalutazione

            MyRow("PuntoPerAnni") = CoeffAnno
            Dim ImpMensileTecnico As Decimal

            ' Determinazione dell'importo tecnico 
            ImpMensileTecnico = _TotaleAnnoConMaggiore18 * CoeffAnno * CoeffRivalutazione
            MyRow("StipendioRivalutato") = ImpMensileTecnico
            Dim _SommaStipendioAnno As Decimal
            _SommaStipendioAnno = ImpMensileTecnico * _MyRowArrayAnno.Length
            MyRow("StipendioTecnico") = _SommaStipendioAnno

            ImpImponibileTot = _SommaStipendioAnno + ImpImponibileTot
            MesiComplessivi = MesiComplessivi + _MyRowArrayAnno.Length


            VbAvvioPensione.DsPensione.ImportiStipendiMedi.Rows.Add(MyRow)

            AnnoFinale = AnnoFinale + 1
            MeseFinale = 1
            IndiceIstatRival = 0

        End While

        _SelectString = "TipoCalcoloMedia = '" & _TipoCalcoloPensione & "'"
        Dim _ImpComplessivo As Decimal = VbAvvioPensione.DsPensione.ImportiStipendiMedi.Compute("Sum(StipendioTecnico)", _SelectString)
        Dim _MesicomplessiviN As Decimal = VbAvvioPensione.DsPensione.ImportiStipendiMedi.Compute("Sum(Numeromesi)", _SelectString)

        ' assegnazione stipendi finali
        AnnoFinale = _DataCessazione.Year

        MeseFinale = _DataCessazione.Month
        AnnoMeseFinale = "anno = " & AnnoFinale & " and mese = " & MeseFinale & ""
        Dim _MyRowFinal() As DataRow
        _MyRowFinal = VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Select(AnnoMeseFinale)
        _ContingenzaFinale = _MyRowFinal(0)("Contingenza") * 12

        ' Nuova modifica 4 novembre 2013
        Dim _ImportoMedio As Decimal = ImpImponibileTot / MesiComplessivi
        ImpStipendioMedio_Inabilita = _ImportoMedio
        Dim _MyRowStipendioMedio As DataRow
        _MyRowStipendioMedio = VbAvvioPensione.DsPensione.StipendioMedio.NewRow
        _MyRowStipendioMedio("CodiceDipende") = CodiceDipende
        _MyRowStipendioMedio("TipoCalcolo") = TipoCalcoloMedio
        _MyRowStipendioMedio("MesiComplessivi") = _MesicomplessiviN
        _MyRowStipendioMedio("ImportoComplessivoTecnico") = _ImpComplessivo
        _MyRowStipendioMedio("Contingenza") = _ContingenzaFinale
        _MyRowStipendioMedio("ImportoMedio") = _ImportoMedio
        VbAvvioPensione.DsPensione.StipendioMedio.Rows.Add(_MyRowStipendioMedio)


        Exit Function

chk:
        Select Case Err.Number
            Case 9
                ShowError()
                Exit Function
            Case Else
        End Select
        ShowError()
        Resume Next

    End Function

    ''' <summary>
    ''' Aggiunge una row al data set Pensione per una visione immediata dei dati inseriti
    ''' </summary>
    Private Sub AggiungiRigaDsPensione()

        Try

            ' The table is emptied first, so it holds only the row of the latest successful run.
            VbAvvioPensione.DsPensione.Pensione.Clear()
            Dim _MyRowPensione As DataRow = VbAvvioPensione.DsPensione.Pensione.Rows.Add()

            _MyRowPensione("CodiceDipende") = DatiAnagrafe.CodiceDipende
            _MyRowPensione("DataPensione") = DataPensione
            _MyRowPensione("DataCessazione") = CAV_DatiCalcolati.DataCessazione

            _MyRowPensione("AnniPensione") = CAV_DatiCalcolati.AnniPensioneCessazione
            _MyRowPensione("MesiPensione") = CAV_DatiCalcolati.MesiPensioneCessazione


            _MyRowPensione("TipoPensione") = NomeTipoPensione

            _MyRowPensione("OpzioneTuttoContributivo") = CAV_DatiCalcolati.OpzioneTuttoContributivo

            _MyRowPensione("DataCalcolo") = DatiAnagrafe.DataCalcolo

            ' calcoli sulla quota A 
            If StipFinaleQuotaA > 0 Then
                ' Columns are filled only when the figure is positive (percentages when not
                ' negative), so markers such as ValoreErrato and -1000 leave the column at its
                ' default.
                _MyRowPensione("StipendioFinaleQuotaA") = StipFinaleQuotaA
            End If
            If PercentualeQuotaA >= 0 Then
                _MyRowPensione("PercentualeQuotaA") = PercentualeQuotaA
            End If
            If ImpPensQuotaA > 0 Then
                _MyRowPensione("ImpPensQuotaA") = ImpPensQuotaA
            End If

            If StipMedioQuotaB > 0 Then
                _MyRowPensione("StipendioMedioQuotaB") = StipMedioQuotaB
            End If
            If PercentualeQuotaB >= 0 Then
                _MyRowPensione("PercentualeQuotaB") = PercentualeQuotaB
            End If
            ' The quota B amount is written when the average salary is positive.
            If StipMedioQuotaB > 0 Then
                _MyRowPensione("ImpPensQuotaB") = ImpPensQuotaB
            End If
            _MyRowPensione("PercIIS") = PercentualeTotale

            If PercentualeContributivo > 0 Then
                _MyRowPensione("PercentualeContributivo") = PercentualeContributivo
            End If
            If ImpMontanteContributivo > 0 Then
                _MyRowPensione("ImpMontanteContributivo") = ImpMontanteContributivo
            End If

            If MontanteContributivo_Inabilita > 0 Then
                _MyRowPensione("ImpMontanteContributivoInabilita") = MontanteContributivo_Inabilita
            End If

            If ImpPensContributivo > 0 Then
                _MyRowPensione("ImpPensContributivo") = ImpPensContributivo
            End If

            ' Both ImpPensioneTotaleLorda and ImponibileIrpef receive the monthly capped total
            ' before the reduction, orphan increase and survivor share; the
            ' ImpPensioneTotaleRidotta column receives the monthly figure after them.
            If ImpPensioneTotaleMensile > 0 Then
                _MyRowPensione("ImpPensioneTotaleLorda") = ImpPensioneTotaleMensile
            End If
            If ImpBaseOrfani > 0 Then
                _MyRowPensione("ImpBaseOrfani") = ImpBaseOrfani
            End If
            If PercentualeOrfani > 0 Then
                _MyRowPensione("PercentualeOrfani") = PercentualeOrfani
            End If
            If ImpAggiuntaOrfani > 0 Then
                _MyRowPensione("ImpAggiuntaOrfani") = ImpAggiuntaOrfani
            End If
            If ImpPensioneTotaleMensile > 0 Then
                _MyRowPensione("ImponibileIrpef") = ImpPensioneTotaleMensile
            End If
            If IrpefRegionaleMensile > 0 Then
                _MyRowPensione("IrpefRegionale") = IrpefRegionaleMensile

            End If


            _MyRowPensione("TipoCalcolo") = NomeTipoCalcoloPensione

            _MyRowPensione("ImpPensioneTotaleRidotta") = ImpPensioneTotaleLordaMensile

            'RISULTATI AGGIUNTIVI

            _MyRowPensione("detlavdip") = DetrazLavDipendente
            If DetrazConiuge > 0 Then
                _MyRowPensione("detconiuge") = DetrazConiuge
            End If
            If DetrazFigli > 0 Then

                _MyRowPensione("detfigli") = DetrazFigli
            End If
            If DetrazAltriFamiliari > 0 Then

                _MyRowPensione("DetAltriFam") = DetrazAltriFamiliari
            End If
            _MyRowPensione("IrpefSuPens") = IrpefSuPensioneMensile
            _MyRowPensione("ImpPensioneNetta") = ImpPensioneNettaMensile

        Catch ex As Exception

            MostraErrore(ex, "00", "CalcoloPensione_Normale")
        End Try

    End Sub
    ''' <summary>
    ''' inserisce la percentuale di riduzione che si applica in base agli anni mancanti a 35
    ''' </summary>
    ''' <param name="AnniPens">Anni di pensionamento</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function VecchiaPossibilita(ByVal AnniPens As Integer, ByRef PercRid As Single) As Boolean
        Dim DiffAnni As Integer
        ' The reduction counts the years missing to 35: 1 to 8 short give 1 plus 2 per extra year
        ' (1, 3 up to 15), 9 to 35 short give 3 per year minus 10 (17 up to 95), more than 35
        ' short gives 100, and 35 or more years give 0. Example: 31 years are 4 short, so 7; 25
        ' years are 10 short, so 20.
        DiffAnni = 35 - AnniPens
        Select Case DiffAnni
            Case 1 To 8
                PercRid = 1 + 2 * (DiffAnni - 1)
                VecchiaPossibilita = True

            Case 9 To 35
                PercRid = 3 * DiffAnni - 10
                VecchiaPossibilita = True

            Case Is > 35
                PercRid = 100
                VecchiaPossibilita = True

            Case Is < 1
                PercRid = 0
                VecchiaPossibilita = True

            Case Else
                VecchiaPossibilita = False

        End Select
    End Function
    ''' <summary>
    ''' Calcola le riduzioni con riferimento a 37 anni di anzianità
    ''' </summary>
    ''' <param name="AnnoInCorso">Anno di riferimento della pensione</param>
    ''' <param name="AnniPens">Anni di pensionamento</param>
    ''' <returns>True se la riduzione è prevista, PercRid contiene la percentuale di riduzione</returns>
    ''' <remarks></remarks>
    Private Function Possibilita37(ByVal AnnoInCorso As Integer, ByVal AnniPens As Integer, ByRef PercRid As Single) As Boolean

        ' The text is set before any test; when False is returned, Perc_Rid replaces it.
        NomeTipoPensione = "Anzianità - Detrazioni fatte con riferimento a 37 anni 4p"

        ' Each band of pension years has its own service range, and the reduction is 2 per year
        ' short of 37, minus 1: in 2003, 33 years give 7. Years after 2009 match no band and
        ' return False.
        If AnnoInCorso = 1996 And (AnniPens > 30 And AnniPens <= 36) Then
            PercRid = (2 * (37 - AnniPens) - 1)
            Return True

        ElseIf AnnoInCorso >= 1997 And AnnoInCorso <= 2000 And (AnniPens >= 30 And AnniPens <= 37) Then
            PercRid = (2 * (37 - AnniPens) - 1)
            Return True

        ElseIf AnnoInCorso >= 2001 And AnnoInCorso <= 2005 And (AnniPens >= 31 And AnniPens <= 37) Then
            PercRid = (2 * (37 - AnniPens) - 1)
            Return True

        ElseIf AnnoInCorso >= 2006 And AnnoInCorso <= 2009 And (AnniPens >= 32 And AnniPens <= 37) Then

            PercRid = (2 * (37 - AnniPens) - 1)
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Calcola la situazione nel caso di inabilità totale
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CalcolaPensione_InabilitaTotale(ByRef _MontanteContributivoInabilita As Decimal, ByVal DataPensione As Date, ByVal MesiEta As Integer, ByVal _MesiTotaliPensione As Integer, ByVal _MesiTotaliPensione95 As Integer, ByRef _AnniRiferimento_Eta As Integer, ByRef _MesiMancantiPensione As Integer, ByRef _ImpMedInabContributivo As Decimal) As Boolean
        Dim AnniPensione As Integer
        Dim AnniPensione95 As Integer
        Dim AnniEta As Integer
        Dim MesiEtaResto As Integer
        Dim _EtaLavorativoLimitePensione As Integer
        Dim MesiTotaliEtaMancante As Integer
        Dim AnniTotaliRiferimento As Integer

        ' Whole years from the month total; fewer than 5 return False with the "below minimum"
        ' text.
        AnniPensione = _MesiTotaliPensione \ 12

        If AnniPensione < 5 Then
            PossibilitaPensione = False

            NomeTipoPensione = "Anni utili alla pensione inferiori al minimo"

            Return False
        End If

        AnniPensione95 = _MesiTotaliPensione95 \ 12

        AnniEta = MesiEta \ 12
        MesiEtaResto = MesiEta Mod 12

        ' Limite di 60 anni di età per il calcolo dei mesi mancanti
        _EtaLavorativoLimitePensione = 60
        MesiTotaliEtaMancante = _EtaLavorativoLimitePensione * 12

        AnniTotaliRiferimento = 40

        ' Months missing to age 60, never below 0: 720 − 543 = 177 for an age of 45 years and 3
        ' months.
        _MesiMancantiPensione = MesiTotaliEtaMancante - (AnniEta * 12 + MesiEtaResto)
        If _MesiMancantiPensione < 0 Then _MesiMancantiPensione = 0

        ' With 18 or more years by 1995 the years are recomputed as 40 minus age plus service,
        ' capped at 40; no montante, average or reference age is produced, so the caller keeps 0
        ' for all three.
        Select Case AnniPensione95
            Case Is >= 18
                If DatiAnagrafe.Sesso = "F" Then
                    AnniPensione = AnniTotaliRiferimento - AnniEta + AnniPensione
                Else
                    AnniPensione = AnniTotaliRiferimento - AnniEta + AnniPensione
                End If

                If AnniPensione > 40 Then
                    AnniPensione = 40
                End If

            Case Is < 18
                Dim _DataCessazioneInab As Date = DatiAnagrafe.DataCessazioneLavoro
                Dim _DataInizialeInab As Date = DataErrata
                Dim _ContingenzaInab As Decimal = 0

                ' With fewer than 18 years by 1995, the average of the last 60 months before
                ' DatiAnagrafe.DataCessazioneLavoro, scaled for pre-2002 cessations, is the base.
                _ImpMedInabContributivo = ImpStipendioMedio_Inabilita(_DataCessazioneInab, "I", 60, _DataInizialeInab, _ContingenzaInab, 0)
                If DatiAnagrafe.DataCessazioneLavoro < #12/31/2001# Then
                    _ImpMedInabContributivo *= 1936.27
                End If
                _ContingenzaInab = 0
                ' The montante counts only whole missing years: 30,000 × 0.33 × 14 (from 177
                ' months) = 138,600.
                _MontanteContributivoInabilita = _ImpMedInabContributivo * 0.33 * (_MesiMancantiPensione \ 12)

                _AnniRiferimento_Eta = _EtaLavorativoLimitePensione
        End Select

        ' _MesiTotaliPensione is ByVal, so the recomputed years stay inside this function.
        _MesiTotaliPensione = AnniPensione * 12

        Return True

    End Function

    ''' <summary>
    ''' Restituisce il numero di Anni di servizio previsti per il minimo di pensione. 
    ''' </summary>
    ''' <param name="DataCalcolo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function AnzianitaMinimaPensione(DataCalcolo As Date) As Integer
        Dim Anno As Integer
        Anno = Year(DataCalcolo)

        ' By pension year: before 1995 15 years, 1995–1996 17, 1997–1998 18, 1999–2000 19, from
        ' 2001 20.
        Select Case Anno

            Case Is < 1995

                AnzianitaMinimaPensione = 15

            Case 1995 To 1996

                AnzianitaMinimaPensione = 17

            Case 1997 To 1998

                AnzianitaMinimaPensione = 18

            Case 1999 To 2000

                AnzianitaMinimaPensione = 19

            Case Is >= 2001

                AnzianitaMinimaPensione = 20

            Case Else

                AnzianitaMinimaPensione = 20

        End Select
    End Function

    ''' <summary>
    ''' Controlla i limiti di anzianità ed età per il pensionamento e restituisce la percentuale di riduzione
    ''' </summary>
    ''' <param name="MesiPensione">Valori in mesi da verificare in ordine al pensionamento</param>
    ''' <param name="Etautente">Età utente</param>
    ''' <param name="DataPensionamento">Data del pensionamento</param>
    ''' <param name="FlagTipoCalcolo">0 applica i limiti previsti dal 2008</param>
    ''' <returns>Integer contenente la percentuale di riduzione</returns>
    ''' <remarks></remarks>
    Private Function EldazaContolla_Quota100(ByVal MesiPensione As Integer, ByVal Etautente As Integer, ByVal DataPensionamento As Date, ByVal FlagTipoCalcolo As Integer) As Integer
        Dim AnniPens As Integer
        Dim RidX As Single
        Dim AnniPensionamento As Integer
        Dim _sesso As String
        Dim _AnniPensione92 As Integer
        Dim MesiPens92 As Integer
        Dim _CodiceTipoPensione As String

        Dim _AnnoDataPensione As Integer = DataPensionamento.Year
        AnniPensionamento = _AnnoDataPensione

        ' Estrazione del dato
        _sesso = DatiAnagrafe.Sesso

        _AnniPensione92 = CAV_DatiCalcolati.AnniPensione92

        ' definizione degli anni lavorativi e dei mesi di avanzo
        AnniPens = MesiPensione \ 12
        MesiPens92 = MesiPensione Mod 12

        _CodiceTipoPensione = DatiAnagrafe.CodiceTipoPensione

        ' Follows the first branches of Perc_Rid on the type code, an age under 30 and 40 years of
        ' service, setting NomeTipoPensione as it goes.
        If _CodiceTipoPensione = "InT" Then
            NomeTipoPensione = " Pensione di invalidità totale "

            EldazaContolla_Quota100 = 0

        ElseIf _CodiceTipoPensione = "Vec" Then
            NomeTipoPensione = " Pensione di vecchiaia "

            EldazaContolla_Quota100 = 0

        ElseIf _CodiceTipoPensione = "InM" Then
            NomeTipoPensione = " Pensione di inidoneità alla mansione"
            EldazaContolla_Quota100 = 0

        ElseIf _CodiceTipoPensione = "Pr1" Then
            NomeTipoPensione = " Pensione privilegiata di I categoria"
            EldazaContolla_Quota100 = 0

        ElseIf _CodiceTipoPensione = "Pr2" Then
            NomeTipoPensione = " Pensione privilegiata di II categoria"
            EldazaContolla_Quota100 = 0

        ElseIf Etautente < 30 Then
            NomeTipoPensione = "Età incerta - Calcolo fatto per anzianità con riduzioni a 35 "
            VecchiaPossibilita(AnniPens, RidX)
            EldazaContolla_Quota100 = RidX

        ElseIf AnniPens >= 40 Then
            NomeTipoPensione = "Calcolo fatto per anzianità"
            EldazaContolla_Quota100 = 0

        ElseIf FlagTipoCalcolo = 0 And DataPensionamento >= DateSerial(2008, 1, 1) Then

            ' The date thresholds match those in Perc_Rid; when none is met the result is 0 with a
            ' "cannot retire" text, and outside this branch only the text is set, so the function
            ' returns the Integer default of 0.
            Select Case DataPensionamento
                Case Is < DateSerial(2010, 1, 1)
                    If Etautente >= 58 And AnniPens >= 35 Then
                        NomeTipoPensione = "Calcolo fatto per anzianità senza riduzioni"
                        EldazaContolla_Quota100 = 0
                        Exit Function
                    End If
                Case DateSerial(2010, 1, 1) To DateSerial(2011, 1, 1)
                    If Etautente >= 59 And AnniPens + Etautente >= 95 Then
                        NomeTipoPensione = "Calcolo fatto per anzianità senza riduzioni"
                        EldazaContolla_Quota100 = 0
                        Exit Function
                    End If
                Case DateSerial(2011, 1, 1) To DateSerial(2013, 1, 1).AddDays(-1)
                    If Etautente >= 60 And AnniPens + Etautente >= 96 Then
                        NomeTipoPensione = "Calcolo fatto per anzianità senza riduzioni"
                        EldazaContolla_Quota100 = 0
                        Exit Function
                    End If
                Case Is >= DateSerial(2013, 1, 1)
                    If Etautente >= 61 And AnniPens + Etautente >= 97 Then
                        NomeTipoPensione = "Calcolo fatto per anzianità senza riduzioni"
                        EldazaContolla_Quota100 = 0
                        Exit Function
                    End If
            End Select

            NomeTipoPensione = "Non si può andare - Calcolo fatto per anzianità"
            Dim PercRidFinale As Single = 0
            EldazaContolla_Quota100 = PercRidFinale

        Else
            NomeTipoPensione = "Non si può andare - Calcolo fatto per anzianità con riduzioni"
        End If

    End Function

End Class
