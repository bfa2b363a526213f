''' <summary>
''' Computes ages and elapsed periods from a birth date, and gathers the dates, service periods and
''' pension percentages that a pension calculation reads. ClsEta turns a birth date and a later date
''' into years, months and days, plus totals in 30-day months. It measures two spans: one up to the
''' day before the later date and one up to the end of that date's year.
''' ClsDatiCalcolati.AggiornaDati clears its fields and requires CAV_Eta's age calculation and
''' C_Anagrafe's Ricalcola_InDatiUtili to succeed. It then copies values from C_Anagrafe and a
''' ClsDatePensionamento and derives where the retributive period ends. Each class marks unset data
''' with 1/1/1900 and a negative ValoreErrato, and its reset code writes those markers back before
''' new values are filled in, while TrovaIndiceFinale maps a date to a period index from 10 to 14.
''' </summary>
Module VbClassiPensione
    ''' <summary>
    ''' Holds a birth date and a later date and keeps the age fields in step with them, because each
    ''' setter by default reruns Calcola and stores its outcome in CalcoloEffettuato. To assign both
    ''' dates, set the first one with EffettuaRicalcolo:=False. Otherwise Calcola runs while the
    ''' other date is still 1/1/1900 and records an error message through AggiungiDatoErrore.
    ''' </summary>
    Public Class ClsEta
        ''' <summary>
        ''' Marker for a missing or invalid date. The setters store it for any value on or before
        ''' 1/1/1900, so Calcola can detect it with a plain equality test.
        ''' </summary>
        Friend DataErrata As Date = DateSerial(1900, 1, 1)
        Friend CalcoloEffettuato As Boolean = False
        ''' <summary>
        ''' -1000 marks an age field that has not been computed. Calcola writes it into all eight
        ''' results before validating anything.
        ''' </summary>
        Friend ValoreErrato As Integer = -1000
        ''' <summary>
        ''' Holds the last error text built by Calcola: the _DatoErrore prefix followed by the
        ''' reason. A later successful run does not clear it.
        ''' </summary>
        Friend DatoErrore As String = ""
        ''' <summary>
        ''' Routine label passed with every message that Calcola hands to AggiungiDatoErrore.
        ''' </summary>
        Dim _DatoErrore_Routine As String = "Calcola Eta"
        Dim _DatoErrore As String = "Calcolo Età: "
        ''' <summary>
        ''' Both dates start at the marker, so Calcola fails until both setters have stored a real
        ''' date.
        ''' </summary>
        Dim _DataNascita As Date = DataErrata
        Dim _DataSuccessiva As Date = DataErrata
        Friend Anni As Integer = ValoreErrato
        Friend Mesi As Integer = ValoreErrato
        Friend Giorni As Integer = ValoreErrato
        Friend GiorniTotali As Integer = ValoreErrato
        ''' <summary>
        ''' The FineAnno fields measure the span from the birth date to 31 December of the later
        ''' date's year, instead of to the day before the later date.
        ''' </summary>
        Friend AnniFineAnno As Integer = ValoreErrato
        Friend MesiFineAnno As Integer = ValoreErrato
        Friend GiorniFineAnno As Integer = ValoreErrato
        Friend GiorniTotaliFineAnno As Integer = ValoreErrato
        ''' <summary>
        ''' The optional parameter only affects assignment: it lets a caller store the date without
        ''' recalculating. Reading ignores it.
        ''' </summary>
        Property DataSuccessiva(Optional EffettuaRicalcolo As Boolean = True) As Date
            Get
                DataSuccessiva = _DataSuccessiva
            End Get
            Set(value As Date)
                ' Dates on or before 1/1/1900, including the default Date value, collapse to
                ' DataErrata, which Calcola then rejects.
                If value > DataErrata Then
                    _DataSuccessiva = value
                Else
                    _DataSuccessiva = DataErrata
                End If
                If EffettuaRicalcolo Then CalcoloEffettuato = Calcola()
            End Set
        End Property
        Property DataNascita(Optional EffettuaRicalcolo As Boolean = True) As Date
            Get
                DataNascita = _DataNascita
            End Get
            Set(value As Date)
                If value > DataErrata Then
                    _DataNascita = value
                Else
                    _DataNascita = DataErrata
                End If
                ' Recalculation combines the date just stored with the other date as it currently
                ' stands.
                If EffettuaRicalcolo Then CalcoloEffettuato = Calcola()
            End Set
        End Property
        ''' <summary>
        ''' The threshold dates come from the birth date through AddYears, so a birth on 29/2/1960
        ''' gives 28/2/2025 for 65 years. Without a valid birth date each of them returns
        ''' DataErrata.
        ''' </summary>
        ReadOnly Property Data65Anni() As Date
            Get
                If DataNascita() > DataErrata Then
                    Data65Anni = DataNascita().AddYears(65)
                Else
                    Data65Anni = DataErrata
                End If
            End Get
        End Property
        ReadOnly Property Data57Anni() As Date
            Get
                If DataNascita() > DataErrata Then
                    Data57Anni = DataNascita().AddYears(57)
                Else
                    Data57Anni = DataErrata
                End If
            End Get
        End Property
        ''' <summary>
        ''' Same rule as Data65Anni with 58 years: a birth on 10/4/1966 gives 10/4/2024.
        ''' </summary>
        ReadOnly Property Data58Anni() As Date
            Get
                If DataNascita() > DataErrata Then
                    Data58Anni = DataNascita().AddYears(58)
                Else
                    Data58Anni = DataErrata
                End If
            End Get
        End Property
        ReadOnly Property Data62Anni() As Date
            Get
                If DataNascita() > DataErrata Then
                    Data62Anni = DataNascita().AddYears(62)
                Else
                    Data62Anni = DataErrata
                End If
            End Get
        End Property
        ReadOnly Property Data64Anni() As Date
            Get
                If DataNascita() > DataErrata Then
                    Data64Anni = DataNascita().AddYears(64)
                Else
                    Data64Anni = DataErrata
                End If
            End Get
        End Property
        ''' <summary>
        ''' Returns True only when both dates are valid, the later one is not before the birth date,
        ''' and both CalcDiffDate calls finish without an exception. Each failure path records its
        ''' own message with the routine label and returns False.
        ''' </summary>
        Private Function Calcola() As Boolean
            Calcola = False
            ' Results are cleared first so that every early Return False leaves -1000 in all eight
            ' output fields.
            Anni = ValoreErrato
            Mesi = ValoreErrato
            Giorni = ValoreErrato
            GiorniTotali = ValoreErrato
            AnniFineAnno = ValoreErrato
            MesiFineAnno = ValoreErrato
            GiorniFineAnno = ValoreErrato
            GiorniTotaliFineAnno = ValoreErrato
            If _DataNascita = DataErrata Then
                DatoErrore = _DatoErrore & "La data di nascita sembra errata - Impossibile calcolare l'età"
                AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
                Return False
            End If
            If _DataSuccessiva = DataErrata Then
                DatoErrore = _DatoErrore & "La data successiva sembra errata - Impossibile calcolare l'età"
                AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
                Return False
            End If
            ' Equal dates pass this check. Only a later date strictly before the birth date is
            ' refused.
            If _DataSuccessiva < _DataNascita Then
                DatoErrore = _DatoErrore & "La data successiva è anteriore a qualla di nascita - Impossibile calcolare l'età"
                AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
                Return False
            End If
            Try
                ' The last day of the later date's year is taken as the day before 1 January of
                ' the following year. For a later date of 15/6/2024 this gives 31/12/2024.
                Dim _PrimoGennaioAnnoSuccessivo As Date = DateSerial(DataSuccessiva.Year + 1, 1, 1)
                ' SUBROUTINE PER CALCOLARE LA DIFFERENZA DI DATE
                CalcDiffDate(DataNascita(), DataSuccessiva.AddDays(-1), Anni, Mesi, Giorni, False)
                ' The call above ends the span on the day before DataSuccessiva, so the later date
                ' itself is not counted. This call ends it on 31 December and fills the three
                ' FineAnno fields.
                CalcDiffDate(DataNascita(), _PrimoGennaioAnnoSuccessivo.AddDays(-1), AnniFineAnno, MesiFineAnno, GiorniFineAnno, False)
                ' Totals count 30-day months and 360-day years: 40 years, 3 months and 10 days
                ' give (40*12+3)*30+10 = 14500.
                GiorniTotali = (Anni * 12 + Mesi) * 30 + Giorni
                GiorniTotaliFineAnno = (AnniFineAnno * 12 + MesiFineAnno) * 30 + GiorniFineAnno
                Return True
            Catch ex As Exception
                ' The full exception text becomes the message. The outputs are not cleared again
                ' here, so they keep whatever values they held when the exception was thrown.
                DatoErrore = _DatoErrore & ex.ToString
                AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
                Return False
            End Try
        End Function
    End Class
    ''' <summary>
    ''' Collects the values one pension calculation needs. AggiornaDati refreshes them all at once
    ''' from C_Anagrafe, its C_Pensione_CalcoliDatiUtili results and a ClsDatePensionamento, and
    ''' callers then read the fields.
    ''' </summary>
    Friend Class ClsDatiCalcolati
        ''' <summary>
        ''' A new ClsAnagrafe is created with each instance. AggiornaDati reads all personal and
        ''' service data from it.
        ''' </summary>
        Friend C_Anagrafe As New ClsAnagrafe
        Friend DataErrata As Date = #1/1/1900#
        ''' <summary>
        ''' Text form of the marker, written in the current culture's short date format.
        ''' </summary>
        Friend DataErrata_S As String = DataErrata.ToShortDateString
        ''' <summary>
        ''' Here -2000 marks unset values, unlike the -1000 used by the other classes. The Single
        ''' percentages also start at -2000.
        ''' </summary>
        Friend ValoreErrato As Integer = -2000
        Private _DatoErrore As String = "Dati Calcolati: "
        Friend CodiceTipoPensione As String = ""
        Friend OpzioneTuttoContributivo As Boolean = False
        Friend CodiceTipoCalcoloPensione As String = ""
        Friend DataImmissione As Date = DataErrata
        Friend DataPensione As Date = DataErrata
        Friend DataCessazione As Date = DataErrata
        Friend DataCalcoloTFS As Date = DataErrata
        Friend DataCalcoloTFS_Assegnata As Date = DataErrata
        Friend DataCalcoloTFR As Date = DataErrata
        Friend DataInizioTFR As Date = DataErrata
        ''' <summary>
        ''' Starts at the Date default rather than the marker, and AzzeraDati leaves it alone.
        ''' AggiornaDati assigns it on each pass that gets past its two early checks.
        ''' </summary>
        Friend DataCalcoloTFS_Calcolata As Date
        Friend DataFineRetributivo As Date = DataErrata
        Friend DataInizioContributivo As Date = DataErrata
        Friend DataInizioUsoEmolumenti As Date = DataErrata ' UTILIZZATA PER CALCOLO EMOLUMENTI IN TFR
        Friend DataFigurativaInizioPreruolo As Date = DataErrata
        Friend DataPensioneQuota100 As Date = DataErrata
        Friend DataPensioneQuota102 As Date = DataErrata
        Friend CodiceDipende As String = ""
        Friend Sesso As String = ""
        Friend AnniDibuonuscita As Integer = ValoreErrato
        Friend AnniPensioneFineAnno As Integer = ValoreErrato
        Friend MesiPensioneFineAnno As Integer = ValoreErrato
        Friend AnniPensione As Integer = ValoreErrato
        Friend MesiPensione As Integer = ValoreErrato
        Friend AnniPensione92 As Integer = ValoreErrato
        Friend MesiPensione92 As Integer = ValoreErrato
        Friend AnniPensione94 As Integer = ValoreErrato
        Friend MesiPensione94 As Integer = ValoreErrato
        Friend Mesida92 As Integer = ValoreErrato
        Friend AnniPensione95 As Integer = ValoreErrato
        Friend MesiPensione95 As Integer = ValoreErrato
        Friend AnniPensione2011 As Integer = ValoreErrato
        Friend MesiPensione2011 As Integer = ValoreErrato
        Friend AnniPensioneInizioRuolo As Integer = ValoreErrato
        Friend MesiPensioneInizioRuolo As Integer = ValoreErrato
        Friend AnniPensioneCessazione As Integer = ValoreErrato
        Friend MesiPensioneCessazione As Integer = ValoreErrato
        Friend AnniPensioneFineretributivo As Integer = ValoreErrato
        Friend MesiPensioneFineretributivo As Integer = ValoreErrato
        Friend AnniPartTime As Integer = ValoreErrato
        Friend MesiPartTime As Integer = ValoreErrato
        Friend AnniTotaliBuonuscita As Integer = ValoreErrato
        Friend MesiTotaliBuonuscita As Integer = ValoreErrato
        Friend DataPensioneVecchiaia As Date = DataErrata
        Friend DataPensioneAnticipata As Date = DataErrata
        Friend DataCompimento65Anni As Date = DataErrata
        Friend DataPensionedufficio As Date = DataErrata
        Friend DataPensioneQuota As Date = DataErrata
        Friend Data35AnniOpzioneDonna As Date = DataErrata
        Friend DataEtaOpzioneDonna As Date = DataErrata
        Friend DataOpzioneDonna As Date = DataErrata
        Friend EtaAnnifineAnno As Integer = ValoreErrato
        Friend EtaMesifineAnno As Integer = ValoreErrato
        Friend EtaAnniPensione As Integer = ValoreErrato
        Friend EtaMesiPensione As Integer = ValoreErrato
        Friend PercPensRet92 As Single = ValoreErrato
        Friend PercPensRet95 As Single = ValoreErrato
        Friend PercPensRetFine2011 As Single = ValoreErrato
        Friend PercPensTotRetFin As Single = ValoreErrato
        Friend PercPensFineRetributivo As Single = ValoreErrato
        Friend PercPensContributivo As Single = ValoreErrato
        Friend DiffPercPensFinRet_92 As Single = ValoreErrato
        Friend DiffPercPensTotRetFin_2011 As Single = ValoreErrato
        ''' <summary>
        ''' Returns False when CAV_Eta cannot compute with C_Anagrafe.DataPensione or when
        ''' Ricalcola_InDatiUtili fails. Otherwise it copies and derives the fields and returns
        ''' True. The C_DatePensionamento argument is only read.
        ''' </summary>
        Friend Function AggiornaDati(ByRef C_DatePensionamento As ClsDatePensionamento) As Boolean
            ' Clearing first means that after a False return the fields AzzeraDati covers show
            ' markers, not values from an earlier call.
            AzzeraDati()
            With CAV_Eta
                ' The pension date is pushed into CAV_Eta first, and its CalcoloEffettuato flag
                ' decides whether the method goes on.
                .DataSuccessiva = C_Anagrafe.DataPensione
                If Not .CalcoloEffettuato Then Return False
            End With
            ' Every period figure and percentage copied below comes from
            ' C_Pensione_CalcoliDatiUtili, so its recalculation has to succeed before any of them
            ' is read.
            If Not C_Anagrafe.C_Pensione_CalcoliDatiUtili.Ricalcola_InDatiUtili() Then Return False
            Sesso = C_Anagrafe.Sesso
            CodiceTipoPensione = DatiAnagrafe.CodiceTipoPensione
            OpzioneTuttoContributivo = DatiAnagrafe.OpzioneTuttoContributivo
            OpzioneTuttoContributivo = C_Anagrafe.OpzioneTuttoContributivo
            DataCalcoloTFR = C_Anagrafe.C_DateTFS_TFR.DataCalcoloTFR
            DataInizioTFR = C_Anagrafe.C_DateTFS_TFR.DataInizioTFR
            DataCessazione = C_Anagrafe.DataCessazioneLavoro
            DataPensione = C_Anagrafe.DataPensione
            DataCalcoloTFS_Assegnata = C_Anagrafe.DataCalcoloTFS
            Dim _Data_Immissione_Economica As Date = C_Anagrafe.DataImmissioneEconomica
            ' The cessation date is written before DataCalcoloTFS is read on the next line, so any
            ' dependence of that value on the cessation date sees this one.
            C_Anagrafe.C_DateTFS_TFR.DataCessazioneLavoro = DataCessazione
            DataCalcoloTFS_Calcolata = C_Anagrafe.C_DateTFS_TFR.DataCalcoloTFS
            DataInizioContributivo = C_Anagrafe.DataInizioContributivo
            ' When the economic hire falls after 1995 and the figurative pre-role start is
            ' earlier, the contributory start moves back to that pre-role start, but never before
            ' 1/1/1996. For example, a hire on 1/3/2000 with a pre-role start of 1/9/1994 gives
            ' 1/1/1996.
            If C_Anagrafe.DataImmissioneEconomica > #12/31/1995# And
                    C_Anagrafe.C_Pensione_CalcoliDatiUtili.DataFigurativaInizioPreruolo < C_Anagrafe.DataImmissioneEconomica Then
                DataInizioContributivo = C_Anagrafe.C_Pensione_CalcoliDatiUtili.DataFigurativaInizioPreruolo
                If DataInizioContributivo < #1/1/1996# Then DataInizioContributivo = #1/1/1996#
            End If
            ' A contributory start after cessation makes the retributive period end on the
            ' cessation date. The Select Case below matches this through its DataCessazione
            ' branch, unless that date is itself 31/12/1995 or 31/12/2011.
            If DataInizioContributivo > DataCessazione Then
                DataFineRetributivo = DataCessazione
            ' The retributive period ends the day before the contributory start when that start is
            ' later than the economic hire. For example, a start of 1/1/2012 gives 31/12/2011.
            ' Otherwise it ends on 31/12/1995. Each outcome is a date the Select Case below
            ' recognises.
            ElseIf DataInizioContributivo > C_Anagrafe.DataImmissioneEconomica Then
                DataFineRetributivo = DataInizioContributivo.AddDays(-1)
            Else
                DataFineRetributivo = #12/31/1995#
            End If
            DataInizioUsoEmolumenti = C_Anagrafe.DataInizioUsoEmolumenti
            DataPensioneVecchiaia = C_DatePensionamento.DataPensioneVecchiaia
            DataPensioneAnticipata = C_DatePensionamento.DataPensioneAnticipata
            DataCompimento65Anni = C_DatePensionamento.DataCompimento65Anni
            DataPensionedufficio = C_DatePensionamento.DataPensioneDufficio
            DataPensioneQuota100 = C_DatePensionamento.DataPensioneQuota100
            DataPensioneQuota102 = C_DatePensionamento.DataPensioneQuota102
            Data35AnniOpzioneDonna = C_DatePensionamento.Data35AnniOpzioneDonna
            DataEtaOpzioneDonna = C_DatePensionamento.DataEtaOpzioneDonna
            DataOpzioneDonna = C_DatePensionamento.DataOpzioneDonna
            DataFigurativaInizioPreruolo = C_Anagrafe.C_Pensione_CalcoliDatiUtili.DataFigurativaInizioPreruolo
            AnniPensione = C_Anagrafe.C_Pensione_CalcoliDatiUtili.DataPensioneAnni
            MesiPensione = C_Anagrafe.C_Pensione_CalcoliDatiUtili.DataPensioneMesi
            AnniPensione92 = C_Anagrafe.C_Pensione_CalcoliDatiUtili.Fine92Anni
            MesiPensione92 = C_Anagrafe.C_Pensione_CalcoliDatiUtili.Fine92Mesi
            AnniPensione94 = C_Anagrafe.C_Pensione_CalcoliDatiUtili.Fine94Anni
            MesiPensione94 = C_Anagrafe.C_Pensione_CalcoliDatiUtili.Fine94Mesi
            AnniPensione95 = C_Anagrafe.C_Pensione_CalcoliDatiUtili.Fine95Anni
            MesiPensione95 = C_Anagrafe.C_Pensione_CalcoliDatiUtili.Fine95Mesi
            AnniPensione2011 = C_Anagrafe.C_Pensione_CalcoliDatiUtili.Fine2011Anni
            MesiPensione2011 = C_Anagrafe.C_Pensione_CalcoliDatiUtili.Fine2011Mesi
            AnniPensioneFineAnno = C_Anagrafe.C_Pensione_CalcoliDatiUtili.PensioneAnniFineAnno
            MesiPensioneFineAnno = C_Anagrafe.C_Pensione_CalcoliDatiUtili.PensioneMesiFineAnno
            AnniPensioneInizioRuolo = C_Anagrafe.C_Pensione_CalcoliDatiUtili.InizioRuoloAnni
            MesiPensioneInizioRuolo = C_Anagrafe.C_Pensione_CalcoliDatiUtili.InizioRuoloMesi
            AnniPensioneCessazione = C_Anagrafe.C_Pensione_CalcoliDatiUtili.DataCessazioneAnni
            MesiPensioneCessazione = C_Anagrafe.C_Pensione_CalcoliDatiUtili.DataCessazioneMesi
            Mesida92 = C_Anagrafe.C_Pensione_CalcoliDatiUtili.Mesida92
            AnniTotaliBuonuscita = C_Anagrafe.C_Pensione_CalcoliDatiUtili.AnniTotaliBuonuscita
            MesiTotaliBuonuscita = C_Anagrafe.C_Pensione_CalcoliDatiUtili.MesiTotaliBuonuscita
            AnniPartTime = C_Anagrafe.C_Pensione_CalcoliDatiUtili.PartTimeAnni
            MesiPartTime = C_Anagrafe.C_Pensione_CalcoliDatiUtili.PartTimeMesi
            ' Severance service is rounded to whole years. Six months or more add a year and clear
            ' the months, so 24 years 7 months becomes 25 years 0 months, while 24 years 5 months
            ' is left unchanged.
            If MesiTotaliBuonuscita >= 6 Then
                AnniTotaliBuonuscita += 1
                MesiTotaliBuonuscita = 0
            End If
            ' These two locals hold the age in years and months at the pension date. They feed the
            ' contributory percentage together with the pension date, with 0 as the last argument.
            Dim _AnniPensioneFineretributivo As Integer = C_Anagrafe.EtaAnniDataPensione
            Dim _MesiPensioneFineretributivo As Integer = C_Anagrafe.EtaMesiDataPensione
            PercPensContributivo = ImpPercentualeContributivo(DataPensione, _AnniPensioneFineretributivo, _MesiPensioneFineretributivo, 0)
            PercPensRet92 = C_Anagrafe.C_Pensione_CalcoliDatiUtili.Fine92Perc
            PercPensRet95 = C_Anagrafe.C_Pensione_CalcoliDatiUtili.Fine95Perc
            PercPensRetFine2011 = C_Anagrafe.C_Pensione_CalcoliDatiUtili.Fine2011Perc
            PercPensTotRetFin = C_Anagrafe.C_Pensione_CalcoliDatiUtili.DataPensionePerc
            ' This value survives only when DataFineRetributivo matches none of the Select Case
            ' dates. In that case the FineRetributivo years and months stay at -2000.
            PercPensFineRetributivo = C_Anagrafe.C_Pensione_CalcoliDatiUtili.PercentualeContributivo
            Dim Diff_92 As Integer = ValoreErrato
            Dim Diff_2011 As Integer = ValoreErrato
            ' Cases are tried in order, so a cessation on 31/12/1995 or 31/12/2011 takes the
            ' fixed-date branch. For example, a contributory start of 1/1/2012 after the hire
            ' gives 31/12/2011, which selects the 2011 years, months and percentage.
            Select Case DataFineRetributivo
                Case #12/31/1995#
                    MesiPensioneFineretributivo = MesiPensione95
                    AnniPensioneFineretributivo = AnniPensione95
                    PercPensFineRetributivo = PercPensRet95
                Case #12/31/2011#
                    MesiPensioneFineretributivo = MesiPensione2011
                    AnniPensioneFineretributivo = AnniPensione2011
                    PercPensFineRetributivo = PercPensRetFine2011
                Case DataCessazione
                    MesiPensioneFineretributivo = MesiPensioneCessazione
                    AnniPensioneFineretributivo = AnniPensioneCessazione
                    PercPensFineRetributivo = PercPensTotRetFin
            End Select
            ' Age figures are copied only when the age in years at the pension date is positive.
            ' Otherwise the four Eta fields keep -2000.
            If C_Anagrafe.EtaAnniDataPensione > 0 Then
                EtaAnnifineAnno = C_Anagrafe.EtaAnnifineAnnoPensione
                EtaMesifineAnno = C_Anagrafe.EtaMesifineAnnoPensione
                EtaAnniPensione = C_Anagrafe.EtaAnniDataPensione
                EtaMesiPensione = C_Anagrafe.EtaMesiDataPensione
            End If
            CodiceTipoCalcoloPensione = C_Anagrafe.CodiceTipoCalcoloPensione
            Return True
        End Function

        ''' <summary>
        ''' Puts the fields that AggiornaDati fills back to their markers. DataCalcoloTFR,
        ''' DataCalcoloTFS_Assegnata, DataCalcoloTFS_Calcolata and the quota 100 and 102 dates are
        ''' not cleared here, so they keep their last values until reassigned.
        ''' </summary>
        Friend Sub AzzeraDati()
            CodiceTipoPensione = ""
            OpzioneTuttoContributivo = False
            DataImmissione = DataErrata
            Sesso = ""
            CodiceDipende = ""
            DataPensione = DataErrata
            DataCessazione = DataErrata
            DataFineRetributivo = DataErrata
            AnniDibuonuscita = ValoreErrato
            AnniPensioneFineAnno = ValoreErrato
            MesiPensioneFineAnno = ValoreErrato
            AnniPensione = ValoreErrato
            MesiPensione = ValoreErrato
            AnniPensione92 = ValoreErrato
            MesiPensione92 = ValoreErrato
            AnniPensione94 = ValoreErrato
            MesiPensione94 = ValoreErrato
            Mesida92 = ValoreErrato
            AnniPensione95 = ValoreErrato
            MesiPensione95 = ValoreErrato
            AnniPensione2011 = ValoreErrato
            MesiPensione2011 = ValoreErrato
            AnniPensioneInizioRuolo = ValoreErrato
            MesiPensioneInizioRuolo = ValoreErrato
            AnniPensioneCessazione = ValoreErrato
            MesiPensioneCessazione = ValoreErrato
            AnniPensioneFineretributivo = ValoreErrato
            MesiPensioneFineretributivo = ValoreErrato
            AnniPartTime = ValoreErrato
            MesiPartTime = ValoreErrato
            CodiceTipoCalcoloPensione = ""
            OpzioneTuttoContributivo = False
            DataPensioneVecchiaia = DataErrata
            DataPensioneAnticipata = DataErrata
            DataCompimento65Anni = DataErrata
            DataPensionedufficio = DataErrata
            DataPensioneQuota = DataErrata
            Data35AnniOpzioneDonna = DataErrata
            DataEtaOpzioneDonna = DataErrata
            DataOpzioneDonna = DataErrata
            EtaAnnifineAnno = ValoreErrato
            EtaMesifineAnno = ValoreErrato
            EtaAnniPensione = ValoreErrato
            EtaMesiPensione = ValoreErrato
            DataInizioTFR = DataErrata
            DataInizioContributivo = DataErrata
            DataInizioUsoEmolumenti = DataErrata
            DataFigurativaInizioPreruolo = DataErrata
            PercPensRet92 = ValoreErrato
            PercPensRet95 = ValoreErrato
            PercPensRetFine2011 = ValoreErrato
            PercPensTotRetFin = ValoreErrato
            PercPensFineRetributivo = ValoreErrato
            PercPensContributivo = ValoreErrato
            DiffPercPensFinRet_92 = ValoreErrato
        End Sub
    End Class

    ''' <summary>
    ''' Holds a DataTable next to the period figures, percentages and retirement dates of a pension
    ''' calculation. AzzeraValoriCalcolati returns the computed values to their markers.
    ''' </summary>
    Public Class ClsValoriTabellaDatiUtili
        Friend TabellaDatiUtili As New DataTable
        Dim RigaDatiUtiliPensione As DataRow
        Friend TipoCalcoloPensione As String = ""
        ''' <summary>
        ''' Starts at 0 and is reset to 0, not to ValoreErrato.
        ''' </summary>
        Friend PercentualeContributivo As Single = 0
        Friend MesiConvenzionaliBuon As Integer = 0
        Friend Spiega As String = ""
        Friend DataErrata As Date = DateSerial(1900, 1, 1)
        Friend ValoreErrato As Integer = -1000
        ''' <summary>
        ''' Fields without an initializer start at the language defaults, 1/1/0001 for dates and 0
        ''' for numbers. They take the markers only after AzzeraValoriCalcolati has run.
        ''' </summary>
        Friend DataPensioneVecchiaia As Date
        Friend DataPensioneAnzianita As Date
        Friend DataPensioneAnticipata_Fornero As Date
        Friend DataPensioneQuota100 As Date
        Friend DataPensioneQuota102 As Date
        Friend DataPensioneAnticipata As Date
        Friend DataPensioneAnticipata_Q100 As Date
        Friend DataCompimento65Anni As Date = DataErrata
        Friend AnniRuoloPensione As Integer
        Friend MesiRuoloPensione As Integer
        Friend GiorniRuoloPensione As Integer
        Friend AnniTotaliPensione As Integer
        Friend MesiTotaliPensione As Integer
        Friend GiorniTotaliPensione As Integer
        Friend AnniTotalizzazione As Integer
        Friend MesiTotalizzazione As Integer
        Friend GiorniTotalizzazione As Integer
        Friend AnniTotaliBuonuscita As Integer
        Friend MesiTotaliBuonuscita As Integer
        Friend GiorniTotaliBuonuscita As Integer
        Friend AnniUtiliBuonuscita As Integer
        Friend EtaAnniFineAnno As Integer
        Friend EtaMesiFineAnno As Integer
        Friend EtaAnniPensionamento As Integer
        Friend EtaMesiPensionamento As Integer
        Friend TotaleUtileAnni As Integer
        Friend TotaleUtileMesi As Integer
        Friend PartTimeAnni As Integer
        Friend PartTimeMesi As Integer
        Friend FinaleAnni As Integer
        Friend FinaleMesi As Integer
        Friend InizioRuoloAnni As Integer
        Friend InizioRuoloMesi As Integer
        Friend InizioRuoloPerc As Single
        Friend Fine92Anni As Integer
        Friend Fine92Mesi As Integer
        Friend Fine92Perc As Single
        Friend Fine94Anni As Integer
        Friend Fine94Mesi As Integer
        Friend Fine94Perc As Single
        Friend Fine95Anni As Integer
        Friend Fine95Mesi As Integer
        Friend Fine95Perc As Single
        Friend Fine97Anni As Integer
        Friend Fine97Mesi As Integer
        Friend Fine97Perc As Single
        Friend Fine2011Anni As Integer
        Friend Fine2011Mesi As Integer
        Friend Fine2011Perc As Single
        Friend DataCessazioneAnni As Integer
        Friend DataCessazioneMesi As Integer
        Friend DataCessazionePerc As Single
        Friend DataPensioneAnni As Integer
        Friend DataPensioneMesi As Integer
        Friend DataPensionePerc As Single
        Friend MesiDa92 As Integer
        ''' <summary>
        ''' The Single percentages receive -1000 as -1000.0. DataPensioneAnticipata_Q100,
        ''' DataCompimento65Anni, AnniUtiliBuonuscita, MesiDa92 and the table are not touched here.
        ''' </summary>
        Friend Sub AzzeraValoriCalcolati()
            TipoCalcoloPensione = ""
            PercentualeContributivo = 0
            MesiConvenzionaliBuon = 0
            Spiega = ""
            DataPensioneVecchiaia = DataErrata
            DataPensioneAnzianita = DataErrata
            DataPensioneAnticipata = DataErrata
            DataPensioneQuota100 = DataErrata
            DataPensioneQuota102 = DataErrata
            DataPensioneAnticipata_Fornero = DataErrata
            AnniRuoloPensione = ValoreErrato
            MesiRuoloPensione = ValoreErrato
            GiorniRuoloPensione = ValoreErrato
            AnniTotaliPensione = ValoreErrato
            MesiTotaliPensione = ValoreErrato
            GiorniTotaliPensione = ValoreErrato
            AnniTotalizzazione = ValoreErrato
            MesiTotalizzazione = ValoreErrato
            GiorniTotalizzazione = ValoreErrato
            AnniTotaliBuonuscita = ValoreErrato
            MesiTotaliBuonuscita = ValoreErrato
            GiorniTotaliBuonuscita = ValoreErrato
            EtaAnniFineAnno = ValoreErrato
            EtaMesiFineAnno = ValoreErrato
            EtaAnniPensionamento = ValoreErrato
            EtaMesiPensionamento = ValoreErrato
            TotaleUtileAnni = ValoreErrato
            TotaleUtileMesi = ValoreErrato
            PartTimeAnni = ValoreErrato
            PartTimeMesi = ValoreErrato
            FinaleAnni = ValoreErrato
            FinaleMesi = ValoreErrato
            InizioRuoloAnni = ValoreErrato
            InizioRuoloMesi = ValoreErrato
            InizioRuoloPerc = ValoreErrato
            Fine92Anni = ValoreErrato
            Fine92Mesi = ValoreErrato
            Fine92Perc = ValoreErrato
            Fine94Anni = ValoreErrato
            Fine94Mesi = ValoreErrato
            Fine94Perc = ValoreErrato
            Fine95Anni = ValoreErrato
            Fine95Mesi = ValoreErrato
            Fine95Perc = ValoreErrato
            Fine97Anni = ValoreErrato
            Fine97Mesi = ValoreErrato
            Fine97Perc = ValoreErrato
            Fine2011Anni = ValoreErrato
            Fine2011Mesi = ValoreErrato
            Fine2011Perc = ValoreErrato
            DataCessazioneAnni = ValoreErrato
            DataCessazioneMesi = ValoreErrato
            DataCessazionePerc = ValoreErrato
            DataPensioneAnni = ValoreErrato
            DataPensioneMesi = ValoreErrato
            DataPensionePerc = ValoreErrato
        End Sub
    End Class

    ''' <summary>
    ''' Writes a period index into the caller's variable based on the date. It gives 10 up to
    ''' 31/12/1992, 11 for 1993 to 1995, 12 for 1996 and 1997, 13 for 1998 to 2011 and 14 after
    ''' 2011. For example, 15/6/2005 gives 13.
    ''' </summary>
    Friend Sub TrovaIndiceFinale(ByRef _IndiceFine As Integer, _DataCor As Date)
        ' Preset so the argument holds 10 even if no case matches.
        _IndiceFine = 10
        ' Each To range includes both ends, and cases are tried in order with the first match
        ' winning.
        Select Case _DataCor
            Case Is <= #12/31/1992#
                _IndiceFine = 10
            ' #12/31/1992#.AddDays(1) is 1/1/1993, the day right after the first range ends.
            Case #12/31/1992#.AddDays(1) To #12/31/1995#
                _IndiceFine = 11
            Case #12/31/1995#.AddDays(1) To DateSerial(1997, 12, 31), DateSerial(1996, 1, 1)
                _IndiceFine = 12
            Case DateSerial(1998, 1, 1) To DateSerial(2011, 12, 31)
                _IndiceFine = 13
            Case Is > DateSerial(2011, 12, 31)
                _IndiceFine = 14
        End Select
    End Sub

End Module
