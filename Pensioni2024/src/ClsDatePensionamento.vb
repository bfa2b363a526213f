' Computes one person's retirement dates from their birth date, sex, start date, number of
' children and work-type flag. It uses requirement tables and the per-period contribution day
' totals held by C_TabellaDatiUtili. Setting an input property with recalculation on runs
' RicalcolaDatePensione. That method resets the result fields to the DataErrata and ValoreErrato
' sentinels and validates the two input dates. It then computes the old-age date, the Quota 100,
' 102 and 103 dates, the early date, the ex officio date and the women's option, and finally
' writes one summary row into DsResoconti.DatePensione. Contribution time is mostly counted in
' 360-day years and 30-day months, and results are read back through read-only properties.
Imports CNPENSST.VbClassiPensione
Imports Pensioni_2024.VBGenerali

Public Class ClsDatePensionamento
    ''' <summary>
    ''' Integer sentinel for values that could not be computed. _EtaOpzioneDonna holds it until an
    ''' age threshold is found, and the summary row writes the option age only when it is above
    ''' zero, so this value is left out.
    ''' </summary>
    Friend ValoreErrato As Integer = -2000
    ''' <summary>
    ''' Steps that build an error message store it here and then pass it to AggiungiDatoErrore.
    ''' </summary>
    Friend DatoErrore As String = ""
    ''' <summary>
    ''' Routine label passed with each call to AggiungiDatoErrore in this class.
    ''' </summary>
    Friend _DatoErrore_Routine As String = "Calcola DatePensionamento"

    ''' <summary>
    ''' Both references are taken from VbAvvioPensione when the instance is constructed. The birth
    ''' date and the 62nd, 64th and 65th birthday dates are read from C_Eta.
    ''' </summary>
    Friend C_Eta As ClsEta = VbAvvioPensione.CAV_Eta
    ''' <summary>
    ''' Supplies the per-period day totals and the period-end calculation. This class writes its
    ''' DataInizioruolo and DataTerminePeriodo, so after a recalculation the period end holds the
    ''' last year end tried.
    ''' </summary>
    Friend C_TabellaDatiUtili As CslTabellaDatiUtiliPensione = VbAvvioPensione.CAV_TabellaDatiUtili
    ''' <summary>
    ''' Read row by row by TrovaDataPensioneVecchiaia and created empty. Unless a caller fills it
    ''' with Anno, MesiUomoTotale and MesiDonnaTotalePub columns, the loop finds nothing and the
    ''' old-age date falls back to 816 months after birth.
    ''' </summary>
    Friend C_RequisitiPensioneVecchiaia As DataTable = New DataTable
    Friend C_RequisitiPensioneAnticipata As DataTable = New DataTable

    ''' <summary>
    ''' Date sentinel meaning "not computed". Result dates are reset to it before each calculation,
    ''' and the summary row only writes dates later than it.
    ''' </summary>
    Friend DataErrata As Date = #01/01/1900#

#Region "Variabili"
    Dim _DatoErrore As String = "Calcola DatePensionamento: "
    ''' <summary>
    ''' Field initializers run in declaration order, so this copy already holds 1/1/1900 and
    ''' compares equal to DataErrata.
    ''' </summary>
    Dim _DataErrata As Date = DataErrata
    Dim _DataSuccessiva As Date = DataErrata

    Dim _Sesso As String = ""
    ''' <summary>
    ''' TrovaDataOpzioneDonna computes an age threshold only when this flag is 1 or 2.
    ''' </summary>
    Dim _FlagTipoLavoro As Integer = 1

    ''' <summary>
    ''' Holds the result of the last recalculation started from the Sesso,
    ''' NumeroFigliOpzioneDonna2023 or FlagTipoLavoro setters.
    ''' </summary>
    Friend CalcoloEffettuato As Boolean = False

#End Region

#Region "Date Pensionamento calcolate"
    ''' <summary>
    ''' Result fields, each starting at DataErrata and filled by the Trova methods during
    ''' RicalcolaDatePensione.
    ''' </summary>
    Dim _DataPensioneVecchiaia As Date = DataErrata
    Dim _DataPensioneAnticipata As Date = DataErrata
    Dim _DataImmissioneEconomica As Date = DataErrata
    Dim _DataPensioneQuota100 As Date = DataErrata
    Dim _DataPensioneQuota102 As Date = DataErrata
    Dim _DataPensioneQuota103 As Date = DataErrata
    Dim _DataPensioneQuota103_Contributivo As Date = DataErrata
    Dim _DataPensioneDufficio As Date = DataErrata
    Dim _DataEtaOpzioneDonna As Date = DataErrata
    Dim _Data35AnniOpzioneDonna As Date = DataErrata
    Dim _DataOpzioneDonna As Date = DataErrata
    Dim _EtaOpzioneDonna As Integer = ValoreErrato
    Dim _NumeroFigliOpzioneDonna2023 As Integer = 0

    Dim _DataFigurativaInizioPreruolo As Date = DataErrata
    Dim _GiorniTotFigurativi_Prima92 As Integer = 0
    Dim _GiorniTotFigurativi_92_95 As Integer = 0
    Dim _GiorniTotFigurativi_95_97 As Integer = 0
    Dim _GiorniTotFigurativi_Dopo97 As Integer = 0
    Dim _GiorniTotFigurativi_Preruolo As Integer = 0


#End Region


    ''' <summary>
    ''' Passing EffettuaRicalcolo = False lets a caller set several inputs and recalculate once at
    ''' the end. A value not later than DataErrata reaches the table object as DataErrata itself, so
    ''' the table gets either a real start date or the sentinel.
    ''' </summary>
    Friend Property DataImmissioneEconomica(Optional EffettuaRicalcolo As Boolean = True) As Date
        Get
            Return _DataImmissioneEconomica
        End Get
        Set(value As Date)
            _DataImmissioneEconomica = value
            If value > DataErrata Then
                ' The table object receives the start date before the recalculation below reads
                ' its totals.
                C_TabellaDatiUtili.DataInizioruolo(True) = _DataImmissioneEconomica
            Else
                C_TabellaDatiUtili.DataInizioruolo(True) = _DataErrata
            End If
            If EffettuaRicalcolo Then
                RicalcolaDatePensione()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Expected values are M or F. ControllaDataNascita_Sesso accepts either case, and anything
    ''' else makes the dependent steps return False.
    ''' </summary>
    Friend Property Sesso(Optional EffettuaRicalcolo As Boolean = True) As String
        Get
            Return _Sesso
        End Get
        Set(value As String)
            _Sesso = value
            If EffettuaRicalcolo Then
                CalcoloEffettuato = RicalcolaDatePensione()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Used by TrovaDataOpzioneDonna, where each child lowers the post-2021 age threshold by one
    ''' year from 60.
    ''' </summary>
    Friend Property NumeroFigliOpzioneDonna2023(Optional EffettuaRicalcolo As Boolean = True) As Integer
        Get
            Return _NumeroFigliOpzioneDonna2023
        End Get
        Set(value As Integer)
            _NumeroFigliOpzioneDonna2023 = value
            If EffettuaRicalcolo Then
                CalcoloEffettuato = RicalcolaDatePensione()
            End If
        End Set
    End Property

    Friend Property FlagTipoLavoro(Optional EffettuaRicalcolo As Boolean = True) As Integer
        Get
            Return _FlagTipoLavoro
        End Get
        Set(value As Integer)
            _FlagTipoLavoro = value
            If EffettuaRicalcolo Then
                CalcoloEffettuato = RicalcolaDatePensione()
            End If
        End Set
    End Property



    Friend ReadOnly Property DataPensioneVecchiaia() As Date
        Get
            Return _DataPensioneVecchiaia
        End Get
    End Property

    Friend ReadOnly Property DataPensioneQuota100() As Date
        Get
            Return _DataPensioneQuota100
        End Get
    End Property

    Friend ReadOnly Property DataPensioneQuota102() As Date
        Get
            Return _DataPensioneQuota102
        End Get
    End Property

    Friend ReadOnly Property DataPensioneQuota103() As Date
        Get
            Return _DataPensioneQuota103
        End Get
    End Property

    Friend ReadOnly Property DataPensioneQuota103_Contributivo() As Date
        Get
            Return _DataPensioneQuota103_Contributivo
        End Get
    End Property


    ''' <summary>
    ''' DataPensioneAnzianita and DataPensioneAnticipata return the same field.
    ''' </summary>
    Friend ReadOnly Property DataPensioneAnzianita() As Date
        Get
            Return _DataPensioneAnticipata
        End Get
    End Property

    Friend ReadOnly Property DataPensioneAnticipata() As Date
        Get
            Return _DataPensioneAnticipata
        End Get
    End Property

    Friend ReadOnly Property DataPensioneDufficio() As Date
        Get
            Return _DataPensioneDufficio
        End Get
    End Property

    Friend ReadOnly Property DataOpzioneDonna() As Date
        Get
            Return _DataOpzioneDonna
        End Get
    End Property

    Friend ReadOnly Property DataEtaOpzioneDonna() As Date
        Get
            Return _DataEtaOpzioneDonna
        End Get
    End Property

    Friend ReadOnly Property EtaOpzioneDonna() As Integer
        Get
            Return _EtaOpzioneDonna
        End Get
    End Property

    Friend ReadOnly Property Data35AnniOpzioneDonna() As Date
        Get
            Return _Data35AnniOpzioneDonna
        End Get
    End Property

    ''' <summary>
    ''' Not stored in this class: read from C_Eta on each access.
    ''' </summary>
    Friend ReadOnly Property DataCompimento65Anni() As Date
        Get
            Return C_Eta.Data65Anni
        End Get
    End Property

    Friend ReadOnly Property DataFigurativaInizioPreruolo() As Date
        Get
            Return _DataFigurativaInizioPreruolo
        End Get
    End Property

#Region "Ricalcola Data pensione"

    ''' <summary>
    ''' Steps run in a fixed order: old-age first, then the Quota and early dates, then ex officio
    ''' after both dates it compares, and the summary row last. The method returns False on a failed
    ''' precondition. Because the DatePensione table is cleared first, it is then left empty.
    ''' </summary>
    Friend Function RicalcolaDatePensione() As Boolean

        _DataPensioneVecchiaia = DataErrata
        _DataPensioneAnticipata = DataErrata
        _DataPensioneQuota100 = DataErrata
        _DataPensioneQuota102 = DataErrata
        _DataPensioneQuota103 = DataErrata
        _DataPensioneDufficio = DataErrata
        _DataEtaOpzioneDonna = DataErrata
        _Data35AnniOpzioneDonna = DataErrata
        _DataOpzioneDonna = DataErrata
        _DataFigurativaInizioPreruolo = DataErrata
        _EtaOpzioneDonna = ValoreErrato
        ' Cleared before any check, so a run that stops early leaves no row from an earlier run.
        VbAvvioPensione.DsResoconti.DatePensione.Clear()
        ' Birth dates on or before 1/1/1930 stop the calculation. This includes the DataErrata
        ' sentinel and a Date left at Nothing.
        If C_Eta.DataNascita <= DateSerial(1930, 1, 1) Then
            DatoErrore = _DatoErrore & "La data di nascita sembra errata -PAN"
            AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
            Return False
        End If
        ' The start date must be after 1/1/1950; DataErrata fails this check.
        If _DataImmissioneEconomica <= DateSerial(1950, 1, 1) Then
            DatoErrore = _DatoErrore & "La data di immissione economica sembra errata -PAN"
            AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
            Return False
        End If
        Try

            TrovaDataPensioneVecchiaia()

            ' Because this check comes after the old-age step, a missing preruolo start leaves the
            ' old-age date computed while the later steps and the summary row are skipped.
            If C_TabellaDatiUtili.DataFigurativaInizioPreruolo = DataErrata Then
                DatoErrore = _DatoErrore & "Data Figurativa Inizio Preruolo errata"
                AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
                MsgBar("Data Figurativa Inizio Preruolo errata " & C_TabellaDatiUtili.DataFigurativaInizioPreruolo.ToShortDateString, 0)
                Return False
            End If
            TrovaDataPensioneQuota100()
            TrovaDataPensioneQuota102()
            TrovaDataPensioneQuota103()
            TrovaDataPensioneAnticipata()
            ' Must follow TrovaDataPensioneVecchiaia and TrovaDataPensioneAnticipata, whose
            ' results it compares.
            TrovaDataPensioneDufficio()
            TrovaDataOpzioneDonna()
            ' Reads every result field set above, so it has to stay last.
            AggiornaResontoDatePensione()

        Catch dr As Exception

        End Try

        Return True

    End Function

#End Region

    ''' <summary>
    ''' Returns False with the date left at DataErrata when the birth date or sex check fails.
    ''' RicalcolaDatePensione does not test this result, so the ex officio step then also yields
    ''' DataErrata.
    ''' </summary>
    Private Function TrovaDataPensioneVecchiaia() As Boolean

        _DataPensioneVecchiaia = DataErrata
        If Not ControllaDataNascita_Sesso() Then
            Return False
        End If

        Dim _DataNascita As Date = C_Eta.DataNascita
        Dim _FlagSettoreLavoro As String = VbAvvioPensione.FlagSettoreLavoro

        Dim _AnnoRequisiti As Integer = 1900
        Dim Trovato As Boolean = False
        Dim _MeseRequisitoUomo As Integer
        Dim _MeseRequisitoDonna As Integer
        Dim _MesiUtili As Integer
        Dim _DataTerminePeriodo As Date

        Try

            ' Rows are taken in table order. The first year whose 31 December is at least the
            ' required months after birth gives the date, so a requirement met in December counts
            ' in that year. DateDiff counts month boundaries and ignores days. Example: born
            ' 15/03/1958, year 2025 requiring 804 months gives (2025 − 1958) × 12 + 9 = 813 ≥ 804,
            ' so the date is 15/03/2025.
            For Each dr As DataRow In C_RequisitiPensioneVecchiaia.Rows
                ' A row that cannot be read or converted is skipped by this inner handler, and the
                ' scan goes on with the next row.
                Try
                    _AnnoRequisiti = dr!Anno
                    _DataTerminePeriodo = DateSerial(_AnnoRequisiti, 12, 31)
                    _MeseRequisitoUomo = dr!MesiUomoTotale
                    _MeseRequisitoDonna = dr!MesiDonnaTotalePub
                    _MesiUtili = DateDiff(DateInterval.Month, _DataNascita, _DataTerminePeriodo)

                    If Sesso = "M" And _MesiUtili >= _MeseRequisitoUomo Then
                        _DataPensioneVecchiaia = DateAdd("m", _MeseRequisitoUomo, _DataNascita)
                        Trovato = True
                        Exit For
                    End If

                    If Sesso = "F" And _MesiUtili >= _MeseRequisitoDonna Then
                        _DataPensioneVecchiaia = DateAdd("m", _MeseRequisitoDonna, _DataNascita)
                        Trovato = True
                        Exit For
                    End If
                Catch ex As Exception

                End Try

            Next

            If Trovato Then
                Return True
            End If

            ' No row met the requirement, so the date falls back to 816 months after birth, that
            ' is 68 years.
            _DataPensioneVecchiaia = DateAdd("m", 816, _DataNascita)
            Return True


        Catch dberr As System.Data.DBConcurrencyException
            DatoErrore = _DatoErrore & "Calcola data Requisito Pensione di Vecchiaia - fallita"
            AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
        Catch sqler As SqlClient.SqlException
            DatoErrore = _DatoErrore & "Calcola data Requisito Pensione di Vecchiaia - fallita"
            AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
        Catch Exc As Exception
            DatoErrore = _DatoErrore & "Calcola data Requisito Pensione di Vecchiaia - fallita"
            AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
            MsgBar("Calcola data Requisito Pensione di Vecchiaia - fallita")
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Quota 100 date: the later of the 62nd birthday and the day 38 years of contributions are
    ''' reached, then fitted to a window starting 1/1/2019. When the preruolo start is missing, the
    ''' guard returns Nothing and leaves the previous value in the field. RicalcolaDatePensione has
    ''' already stopped in that case.
    ''' </summary>
    Private Function TrovaDataPensioneQuota100()

        If Not C_TabellaDatiUtili.DataFigurativaInizioPreruolo = DataErrata Then

        Else
            Return Nothing
        End If

        Try
            _DataPensioneQuota100 = DataErrata


            Dim IndiceFinale As Integer = 0

            TrovaIndiceFinale(IndiceFinale, C_Eta.Data62Anni)

            Dim Giornitotali As Integer = 0
            Dim Giornitotaliprec As Integer = 0
            Dim AnniUtili As Integer
            Dim MesiUtili As Integer
            Dim GiorniUtili As Integer
            Dim AnniArrot As Integer
            Dim MesiArrot As Integer
            Dim GiorniMese As Integer


            ' Sums the per-period day totals up to the index TrovaIndiceFinale gives for the 62nd
            ' birthday, then subtracts entry 1 so that entry does not count toward the
            ' requirement.
            For I As Integer = 0 To IndiceFinale
                Giornitotali = Giornitotali + C_TabellaDatiUtili.GiorniTotaliPensione(I)
            Next
            Giornitotali = Giornitotali - C_TabellaDatiUtili.GiorniTotaliPensione(1)

            ' A negative total is set to zero, so the whole requirement counts as missing and the
            ' date is pushed furthest out.
            If Giornitotali < 0 Then
                Giornitotali = 0
                DatoErrore = _DatoErrore & "Calcolo MesiUtili: Errore nel Calcolo il totale non può essere negativo"
                AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)

            End If

            ' The requirement is counted in 360-day years: 38 × 360 = 13,680 days. Only a total
            ' strictly above it gives the age-62 date straight away, which then goes to the window
            ' check. An exact match goes through the calculation below with zero days missing.
            Dim Giorni_Req_Quota100 As Integer = 38 * 360
            If Giorni_Req_Quota100 < Giornitotali Then
                _DataPensioneQuota100 = C_Eta.Data62Anni
                GoTo FinestraQuota100
            End If

            ' The days still missing are split into years, months and days by DividiGiorni, then
            ' added to the start date below.
            Dim Giorni_Diff_Req_Quota100 As Integer = Giorni_Req_Quota100 - Giornitotali

            Dim AnniCalc As Integer = 0
            Dim MesiCalc As Integer = 0
            Dim GiorniCalc As Integer = 0

            DividiGiorni(Giorni_Diff_Req_Quota100, AnniCalc, MesiCalc, GiorniCalc, 0)

            Dim _DataPensioneCalcolata As Date

            Dim AnniFinale As Integer
            Dim MesiFinale As Integer
            Dim GiorniFinale As Integer

            ' Adds field by field on a 30-day month, then carries days into months and months into
            ' years. Example: start 20/07/1990 plus 30 years, 5 months, 15 days gives 2020, month
            ' 12, day 35. Day 35 becomes month 13, day 5, and month 13 becomes January 2021, so
            ' the result is 05/01/2021.
            AnniFinale = _DataImmissioneEconomica.Year + AnniCalc
            MesiFinale = _DataImmissioneEconomica.Month + MesiCalc
            GiorniFinale = _DataImmissioneEconomica.Day + GiorniCalc

            MesiFinale = MesiFinale + GiorniFinale \ 30
            GiorniFinale = GiorniFinale Mod 30
            ' A day total that is a multiple of 30 would leave day 0. Here it becomes day 30 of
            ' the previous month: day 30 carries one month, and that month is taken back.
            If GiorniFinale = 0 Then
                MesiFinale = MesiFinale - 1
                GiorniFinale = 30
            End If

            AnniFinale = AnniFinale + (MesiFinale \ 12)
            MesiFinale = MesiFinale Mod 12
            ' Same for months. Month 12 carries one year with remainder 0, which is undone to the
            ' same year, month 12.
            If MesiFinale = 0 Then
                AnniFinale = AnniFinale - 1
                MesiFinale = 12
            End If

            _DataPensioneCalcolata = DateSerial(AnniFinale, MesiFinale, GiorniFinale)

            ' The calculated date is used only when it falls after the 62nd birthday; otherwise
            ' age is the later condition.
            If _DataPensioneCalcolata > C_Eta.Data62Anni Then
                _DataPensioneQuota100 = _DataPensioneCalcolata
            Else
                _DataPensioneQuota100 = C_Eta.Data62Anni
            End If

FinestraQuota100:
            ' A date before 1/1/2019 is raised to the window start. A date past the window end is
            ' cleared to DataErrata, which the summary row then leaves out.
            If _DataPensioneQuota100 < DateSerial(2019, 1, 1) Then
                _DataPensioneQuota100 = DateSerial(2019, 1, 1)

            ElseIf _DataPensioneQuota100 > DateSerial(2021, 11, 31) Then
                _DataPensioneQuota100 = DataErrata
            End If

        Catch Exc As Exception
            MostraErrore(Exc, "Trova Data Quota 100", "")
            Return False

        End Try


        Return True

    End Function

    ''' <summary>
    ''' Quota 102 follows the same steps as Quota 100, with the 64th birthday as the age condition
    ''' and a window in 2022.
    ''' </summary>
    Private Function TrovaDataPensioneQuota102()

        If Not C_TabellaDatiUtili.DataFigurativaInizioPreruolo = DataErrata Then

        Else
            Return Nothing
        End If

        Try
            _DataPensioneQuota102 = DataErrata


            Dim IndiceFinale As Integer = 0

            TrovaIndiceFinale(IndiceFinale, C_Eta.Data64Anni)

            Dim Giornitotali As Integer = 0
            Dim Giornitotaliprec As Integer = 0
            Dim AnniUtili As Integer
            Dim MesiUtili As Integer
            Dim GiorniUtili As Integer
            Dim AnniArrot As Integer
            Dim MesiArrot As Integer
            Dim GiorniMese As Integer


            For I As Integer = 0 To IndiceFinale
                Giornitotali = Giornitotali + C_TabellaDatiUtili.GiorniTotaliPensione(I)
            Next
            ' As for Quota 100, entry 1 is subtracted from the sum.
            Giornitotali = Giornitotali - C_TabellaDatiUtili.GiorniTotaliPensione(1)

            If Giornitotali < 0 Then
                Giornitotali = 0
                DatoErrore = _DatoErrore & "Calcolo MesiUtili: Errore nel Calcolo il totale non può essere negativo"
                AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)

            End If

            ' Quota 102 keeps the 38-year requirement; only the age date and the window differ
            ' from Quota 100.
            Dim Giorni_Req_Quota100 As Integer = 38 * 360
            If Giorni_Req_Quota100 < Giornitotali Then
                _DataPensioneQuota102 = C_Eta.Data64Anni
                GoTo FinestraQuota102
            End If

            Dim Giorni_Diff_Req_Quota100 As Integer = Giorni_Req_Quota100 - Giornitotali

            Dim AnniCalc As Integer = 0
            Dim MesiCalc As Integer = 0
            Dim GiorniCalc As Integer = 0

            DividiGiorni(Giorni_Diff_Req_Quota100, AnniCalc, MesiCalc, GiorniCalc, 0)

            Dim _DataPensioneCalcolata As Date

            Dim AnniFinale As Integer
            Dim MesiFinale As Integer
            Dim GiorniFinale As Integer

            AnniFinale = _DataImmissioneEconomica.Year + AnniCalc
            MesiFinale = _DataImmissioneEconomica.Month + MesiCalc
            GiorniFinale = _DataImmissioneEconomica.Day + GiorniCalc

            MesiFinale = MesiFinale + GiorniFinale \ 30
            GiorniFinale = GiorniFinale Mod 30
            If GiorniFinale = 0 Then
                MesiFinale = MesiFinale - 1
                GiorniFinale = 30
            End If

            AnniFinale = AnniFinale + (MesiFinale \ 12)
            MesiFinale = MesiFinale Mod 12
            If MesiFinale = 0 Then
                AnniFinale = AnniFinale - 1
                MesiFinale = 12
            End If

            _DataPensioneCalcolata = DateSerial(AnniFinale, MesiFinale, GiorniFinale)

            If _DataPensioneCalcolata > C_Eta.Data64Anni Then
                _DataPensioneQuota102 = _DataPensioneCalcolata
            Else
                _DataPensioneQuota102 = C_Eta.Data64Anni
            End If

FinestraQuota102:
            ' Before 1/1/2022 the date moves to the window start; past the window end it becomes
            ' DataErrata.
            If _DataPensioneQuota102 < DateSerial(2022, 1, 1) Then
                _DataPensioneQuota102 = DateSerial(2022, 1, 1)

            ElseIf _DataPensioneQuota102 > DateSerial(2022, 11, 31) Then
                _DataPensioneQuota102 = DataErrata
            End If

        Catch Exc As Exception
            MostraErrore(Exc, "Trova Data Quota 102", "")
            Return False

        End Try


        Return True

    End Function

    ''' <summary>
    ''' Quota 103 follows the same steps with the 62nd birthday and a 41-year requirement. The
    ''' single resulting date is then split on 31/12/2023 into an ordinary and a contributory
    ''' result.
    ''' </summary>
    Private Function TrovaDataPensioneQuota103()

        If Not C_TabellaDatiUtili.DataFigurativaInizioPreruolo = DataErrata Then

        Else
            Return Nothing
        End If

        Try
            _DataPensioneQuota103 = DataErrata
            _DataPensioneQuota103_Contributivo = DataErrata
            Dim IndiceFinale As Integer = 0

            TrovaIndiceFinale(IndiceFinale, C_Eta.Data62Anni)

            Dim Giornitotali As Integer = 0
            Dim Giornitotaliprec As Integer = 0
            Dim AnniUtili As Integer
            Dim MesiUtili As Integer
            Dim GiorniUtili As Integer
            Dim AnniArrot As Integer
            Dim MesiArrot As Integer
            Dim GiorniMese As Integer


            For I As Integer = 0 To IndiceFinale
                Giornitotali = Giornitotali + C_TabellaDatiUtili.GiorniTotaliPensione(I)
            Next
            Giornitotali = Giornitotali - C_TabellaDatiUtili.GiorniTotaliPensione(1)

            If Giornitotali < 0 Then
                Giornitotali = 0
                DatoErrore = _DatoErrore & "Calcolo MesiUtili: Errore nel Calcolo il totale non può essere negativo"
                AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)

            End If

            ' 41 years in 360-day counting is 14,760 days. Only a total strictly above it takes
            ' the 62nd birthday directly.
            Dim Giorni_Req_Quota100 As Integer = 41 * 360
            If Giorni_Req_Quota100 < Giornitotali Then
                _DataPensioneQuota103 = C_Eta.Data62Anni
                GoTo FinestraQuota103
            End If

            Dim Giorni_Diff_Req_Quota100 As Integer = Giorni_Req_Quota100 - Giornitotali

            Dim AnniCalc As Integer = 0
            Dim MesiCalc As Integer = 0
            Dim GiorniCalc As Integer = 0

            DividiGiorni(Giorni_Diff_Req_Quota100, AnniCalc, MesiCalc, GiorniCalc, 0)

            Dim _DataPensioneCalcolata As Date

            Dim AnniFinale As Integer
            Dim MesiFinale As Integer
            Dim GiorniFinale As Integer

            AnniFinale = _DataImmissioneEconomica.Year + AnniCalc
            MesiFinale = _DataImmissioneEconomica.Month + MesiCalc
            GiorniFinale = _DataImmissioneEconomica.Day + GiorniCalc

            MesiFinale = MesiFinale + GiorniFinale \ 30
            GiorniFinale = GiorniFinale Mod 30
            If GiorniFinale = 0 Then
                MesiFinale = MesiFinale - 1
                GiorniFinale = 30
            End If

            AnniFinale = AnniFinale + (MesiFinale \ 12)
            MesiFinale = MesiFinale Mod 12
            If MesiFinale = 0 Then
                AnniFinale = AnniFinale - 1
                MesiFinale = 12
            End If

            _DataPensioneCalcolata = DateSerial(AnniFinale, MesiFinale, GiorniFinale)

            If _DataPensioneCalcolata > C_Eta.Data62Anni Then
                _DataPensioneQuota103 = _DataPensioneCalcolata
            Else
                _DataPensioneQuota103 = C_Eta.Data62Anni
            End If

FinestraQuota103:
            ' Both results start from the same date. The ordinary one is kept up to 31/12/2023 and
            ' the contributory one from 31/12/2023 on, so that exact day keeps both. Example: a
            ' 62nd birthday on 10/05/2024 with enough days gives an ordinary result of DataErrata
            ' and a contributory result of 10/05/2024.
            _DataPensioneQuota103_Contributivo = _DataPensioneQuota103

            If _DataPensioneQuota103 > DateSerial(2023, 12, 31) Then
                _DataPensioneQuota103 = DataErrata
            End If
            If _DataPensioneQuota103_Contributivo < DateSerial(2023, 12, 31) Then
                _DataPensioneQuota103_Contributivo = DataErrata
            End If

        Catch Exc As Exception
            MostraErrore(Exc, "Trova Data Quota 102", "")
            Return False

        End Try


        Return True

    End Function

    ''' <summary>
    ''' Early retirement date. The method checks sex, start date and preruolo start, then scans year
    ''' ends from 2012 against the per-year requirement from the archive table. The result is in
    ''' _DataPensioneAnticipata, where DataErrata means no date was found.
    ''' </summary>
    Private Function TrovaDataPensioneAnticipata() As Boolean

        ' La pensione anticipata spetta al compimento di 42 anni e 10 mesi di anzianità contributiva per gli uomini (mesi 514) e di 41 anni e 10 mesi di anzianità contributiva per le donne (mesi 502).

        If Not (UCase(_Sesso) = "M" Or UCase(_Sesso) = "F") Then
            Dim Messaggio As String = "Non è stato specificato il sesso"
            MsgBar(Messaggio, 0)
            AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
            Return False
        End If

        If _DataImmissioneEconomica = DataErrata Then
            Dim Messaggio As String = "Data Inizio Calcolo errata"
            MsgBar(Messaggio, 0)
            AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
            Return False
        End If

        If C_TabellaDatiUtili.DataFigurativaInizioPreruolo = DataErrata Then
            Dim Messaggio As String = "Data Figurativa Inizio Preruolo errata"
            MsgBar(Messaggio, 0)
            AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
            Return False
        End If

        Dim _DataTerminePeriodo As Date = DateSerial(2012, 12, 31)

        ' Scans year ends from 31/12/2012, one year at a time. It stops only when the requirement
        ' is exceeded, or when the requirement lookup fails or the table object reports no
        ' calculation, which leave the date at DataErrata.
        Do

            ' Requirement for the year of this year end. The lookup returns 0 when no row exists
            ' and -1000 on failure, and both stop the scan.
            Dim MesiRichiesti As Integer = MesiRichiestiPensioneAnticipata_Tabella(_DataTerminePeriodo, _Sesso)
            If MesiRichiesti <= 0 Then
                _DataPensioneAnticipata = DataErrata
                Exit Do
            End If

            ' The period end is set on the table object first; only then are its CalcoloEffettuato
            ' flag and its period years and months read for that date.
            C_TabellaDatiUtili.DataTerminePeriodo = _DataTerminePeriodo
            If Not C_TabellaDatiUtili.CalcoloEffettuato Then
                _DataPensioneAnticipata = DataErrata
                Exit Do
            End If

            ' A total exactly equal to the requirement does not stop the scan, so the next year
            ' end is tried. Example: at 31/12/2024, 520 months against 514 required gives an
            ' excess of 6, and the date is 30/06/2024 because AddMonths keeps the day within the
            ' shorter month.
            Dim MesiUtili As Integer = C_TabellaDatiUtili.AnniPeriodo_FineAnnoPeriodo * 12 + C_TabellaDatiUtili.MesiPeriodo_FineannoPeriodo
            If MesiUtili > MesiRichiesti Then
                Dim DeltaMesi As Integer = MesiUtili - MesiRichiesti
                _DataPensioneAnticipata = _DataTerminePeriodo.AddMonths(-DeltaMesi)
                Exit Do
            End If

            _DataTerminePeriodo = _DataTerminePeriodo.AddYears(1)
        Loop

        Return True


    End Function

    ''' <summary>
    ''' Ex officio date: the later of the early date and the 65th birthday, but no later than the
    ''' old-age date, and DataErrata if either date is missing. Example: old-age 01/05/2030 and 65th
    ''' birthday 01/03/2027; an early date of 01/09/2028 gives 01/09/2028, while 01/01/2026 gives
    ''' 01/03/2027.
    ''' </summary>
    Private Function TrovaDataPensioneDufficio() As Boolean

        If _DataPensioneAnticipata = _DataErrata Or DataPensioneVecchiaia = _DataErrata Or C_Eta.DataNascita = _DataErrata Then
            _DataPensioneDufficio = _DataErrata
            Return False
        End If

        If _DataPensioneAnticipata >= _DataPensioneVecchiaia Or C_Eta.Data65Anni >= _DataPensioneVecchiaia Then
            _DataPensioneDufficio = _DataPensioneVecchiaia
            Return True
        End If

        If _DataPensioneAnticipata <= C_Eta.Data65Anni Then
            _DataPensioneDufficio = C_Eta.Data65Anni
            Return True
        End If

        _DataPensioneDufficio = _DataPensioneAnticipata
        Return True

    End Function

    ''' <summary>
    ''' Women's option date: the later of the day the age threshold is reached and the day 35 years
    ''' of contributions are reached. Men, a failed check, a missing 35-year date or a threshold
    ''' after 2022 return False with the option date at DataErrata. A runtime error jumps to Errore,
    ''' which calls ShowError and returns False.
    ''' </summary>
    Private Function TrovaDataOpzioneDonna() As Boolean

        On Error GoTo Errore

        _DataOpzioneDonna = DataErrata
        _Data35AnniOpzioneDonna = DataErrata
        _DataEtaOpzioneDonna = DataErrata
        _EtaOpzioneDonna = ValoreErrato

        If Not ControllaDataNascita_Sesso() Then
            Return False
        End If

        If UCase(Sesso) = "M" Then
            Return False
        End If

        If Not TrovaData35AnniOpzioneDonna(_Data35AnniOpzioneDonna) Then
            Return False
        End If
        Dim TipoLavoro As Integer = FlagTipoLavoro
        ' Each child lowers the threshold used after 2021 by one year. Example: a woman born
        ' 10/04/1964 turns 57 in 2021 and 58 in 2022, so neither earlier band applies. With no
        ' children, 60 falls in 2024 and the method returns False; with two children, the
        ' threshold 58 gives 10/04/2022.
        Dim Eta As Integer = 60 - _NumeroFigliOpzioneDonna2023
        Dim DataNascita As Date = C_Eta.DataNascita

        ' Bands are tried in order: 57 if reached by 31/12/2017, else 58 by 31/12/2021, else the
        ' child-adjusted age by 31/12/2022. For other FlagTipoLavoro values this block is skipped,
        ' and the age date stays DataErrata.
        If TipoLavoro = 1 Or TipoLavoro = 2 Then
            If DataNascita.AddYears(57) <= DateSerial(2017, 12, 31) Then
                _EtaOpzioneDonna = 57
                _DataEtaOpzioneDonna = DataNascita.AddYears(57)
            ElseIf DataNascita.AddYears(58) <= DateSerial(2021, 12, 31) Then
                _EtaOpzioneDonna = 58
                _DataEtaOpzioneDonna = DataNascita.AddYears(58)
            ElseIf DataNascita.AddYears(Eta) <= DateSerial(2022, 12, 31) Then
                _EtaOpzioneDonna = Eta
                _DataEtaOpzioneDonna = DataNascita.AddYears(Eta)
            Else ' supera il 2022 - non è possibile inoltrare la richiesta
                Return False
            End If

        End If

        ' Keeps the age date when the 35-year date comes before it; otherwise the 35-year date is
        ' used.
        If _Data35AnniOpzioneDonna < _DataEtaOpzioneDonna Then
            _DataOpzioneDonna = _DataEtaOpzioneDonna
        ElseIf _Data35AnniOpzioneDonna >= _Data35AnniOpzioneDonna Then
            _DataOpzioneDonna = _Data35AnniOpzioneDonna
        Else
            Return False
        End If

        Return True

Errore:
        ShowError()
        Return False

    End Function

    ''' <summary>
    ''' Finds the day the contribution target is reached and returns it through _Data35Anni. Year
    ''' ends from 31/12/2015 are tried until the table's period total reaches the target. Whole
    ''' excess years are then stepped back, and the remaining days are placed within the year.
    ''' Returns False with DataErrata when the table object reports no calculation.
    ''' </summary>
    Private Function TrovaData35AnniOpzioneDonna(ByRef _Data35Anni As Date) As Boolean

        ' 35 anni di contributi

        Dim Data35AnniOpzioneDonna As Date = #12/31/2015#

        ' 35 × 360 + 11 × 30 + 16 = 12,946 days, compared with period totals counted the same way:
        ' years × 360 + months × 30 + days.
        Dim Giorni35Anni As Integer = 35 * 360 + 11 * 30 + 16
        Dim AnniUtili As Integer
        Dim MesiUtili As Integer
        Dim GiorniUtili As Integer
        Dim DataTempo As Date = DataErrata

        Do
            AnniUtili = 0
            MesiUtili = 0
            GiorniUtili = 0
            Dim MesiCalc As Integer

            C_TabellaDatiUtili.DataTerminePeriodo = Data35AnniOpzioneDonna
            If Not C_TabellaDatiUtili.CalcoloEffettuato Then
                _Data35Anni = DataErrata
                Return False
            End If

            AnniUtili = C_TabellaDatiUtili.AnniPeriodo_FineAnnoPeriodo
            MesiUtili = C_TabellaDatiUtili.MesiPeriodo_FineannoPeriodo
            GiorniUtili = C_TabellaDatiUtili.GiorniPeriodo_FineAnnoPeriodo
            Dim GiorniTotali As Integer = AnniUtili * 360 + MesiUtili * 30 + GiorniUtili

            ' Target not yet reached at this year end, so the next one is tried. The loop ends
            ' only when the target is reached or the table object reports no calculation.
            If Giorni35Anni > GiorniTotali Then
                Data35AnniOpzioneDonna = Data35AnniOpzioneDonna.AddYears(1)
                Continue Do
            End If

            Dim DeltaGiorni As Integer = GiorniTotali - Giorni35Anni
            ' Whole 360-day years of excess. Example: 13,700 days at 31/12/2019 is 754 over, which
            ' is 2 whole years, so the table is recomputed at 31/12/2017.
            Dim Deltanni As Integer = DeltaGiorni \ 360
            AnniUtili = 0
            MesiUtili = 0
            GiorniUtili = 0
            GiorniTotali = 0

            C_TabellaDatiUtili.DataTerminePeriodo = Data35AnniOpzioneDonna.AddYears(-Deltanni)
            AnniUtili = C_TabellaDatiUtili.AnniPeriodo_FineAnnoPeriodo
            MesiUtili = C_TabellaDatiUtili.MesiPeriodo_FineannoPeriodo
            GiorniUtili = C_TabellaDatiUtili.GiorniPeriodo_FineAnnoPeriodo
            GiorniTotali = AnniUtili * 360 + MesiUtili * 30 + GiorniUtili
            ' Days left in the year are counted from the target. Example: a recomputed total 54
            ' days over target gives 360 − 54 = 306 days, about 10 months 6 days. These are
            ' applied from the year end one year before the one stepped back to.
            Dim GironoRimanenti As Integer = 360 - (GiorniTotali - Giorni35Anni)

            AnniUtili = 0
            MesiUtili = 0
            GiorniUtili = 0
            DividiGiorni(GironoRimanenti, AnniUtili, MesiUtili, GiorniUtili, 0)
            ' CalcDataDaDiffGiorni receives the split remainder and a start one year before the
            ' year end used above. Its result goes into DataTempo, which is handed back through
            ' _Data35Anni.
            CalcDataDaDiffGiorni(Data35AnniOpzioneDonna.AddYears(-Deltanni - 1), AnniUtili, MesiUtili, GiorniUtili, DataTempo, False)
            Exit Do
        Loop

        _Data35Anni = DataTempo

        Return True

    End Function

    ''' <summary>
    ''' Sums the per-period day totals up to the index for _DataCalcolo, without subtracting entry 1
    ''' as the Quota methods do. The total is split into years, months and days, and rounded years
    ''' and months are derived from them.
    ''' </summary>
    Private Function MesiUtiliPensione(_DataCalcolo As Date, ByRef _AnniUtili As Integer, ByRef _MesiUtili As Integer, ByRef _GiorniUtili As Integer, ByRef _AnniArrot As Integer, ByRef _MesiArrot As Integer, ByRef FlagTipoCalcolo As Integer) As Boolean


        Dim IndiceFinale As Integer = 13

        TrovaIndiceFinale(IndiceFinale, _DataCalcolo)

        Dim Giornitotali As Integer = 0
        Dim GiorniMese As Integer = 0
        Dim Giornitotaliprec As Integer = 0

        For I As Integer = 0 To IndiceFinale
            Giornitotali = Giornitotali + C_TabellaDatiUtili.GiorniTotaliPensione(I)
        Next

        If Giornitotali < 0 Then
            Giornitotali = 0
            DatoErrore = _DatoErrore & "Calcolo MesiUtili: Errore nel Calcolo il totale non può essere negativo"
            AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
        End If

        DividiGiorni(Giornitotali, _AnniUtili, _MesiUtili, _GiorniUtili, 0)

        GiorniMese = _GiorniUtili
        _AnniArrot = _AnniUtili
        _MesiArrot = _MesiUtili
        ' Before 31/12/2011, more than 15 leftover days round the month up, and whole groups of 12
        ' months then carry into years. Example: 30 years, 11 months, 20 days gives 31 years, 0
        ' months.
        If _DataCalcolo < #12/31/2011# And GiorniMese > 15 Then
            _MesiArrot = _MesiArrot + 1
        End If

        _AnniArrot = _AnniArrot + (_MesiArrot \ 12)
        _MesiArrot = _MesiArrot Mod 12

        ' Negative rounded values are floored at zero.
        If _AnniArrot < 0 Then
            _AnniArrot = 0
        End If
        If _MesiArrot < 0 Then
            _MesiArrot = 0
        End If


        Return True
    End Function


    ''' <summary>
    ''' Fixed month requirements by date band, matched in the order written. The Q110 request keeps
    ''' the 2019–2026 band at 42 years 10 months for men and 41 years 10 months for women; other
    ''' request types step every two years there. An unknown sex returns 0. Example: a man on
    ''' 15/06/2023 with the default type needs 42 × 12 + 9 = 513 months. TrovaDataPensioneAnticipata
    ''' uses the table version below.
    ''' </summary>
    Private Function MesiRichiestiPensioneAnticipata(ByRef DataPensione As Date, ByVal Sesso As String, Optional ByRef TipoRichiesta As String = "Q100") As Integer

        Dim Mesi As Integer


        If TipoRichiesta = "Q110" Then

            If UCase(Sesso) = "M" Then
                Select Case DataPensione
                    Case Is < DateSerial(2012, 1, 1)
                        Mesi = 40 * 12
                    Case DateSerial(2012, 1, 1) To DateSerial(2012, 12, 31)
                        Mesi = 42 * 12 + 1
                    Case DateSerial(2013, 1, 1) To DateSerial(2013, 12, 31)
                        Mesi = 42 * 12 + 5
                    Case DateSerial(2014, 1, 1) To DateSerial(2015, 12, 31)
                        Mesi = 42 * 12 + 6
                    Case DateSerial(2016, 1, 1) To DateSerial(2018, 12, 31)
                        Mesi = 42 * 12 + 10
                    Case DateSerial(2019, 1, 1) To DateSerial(2026, 12, 31)
                        Mesi = 42 * 12 + 10
                    Case DateSerial(2027, 1, 1) To DateSerial(2028, 12, 31)
                        Mesi = 44 * 12 + 3
                    Case DateSerial(2029, 1, 1) To DateSerial(2030, 12, 31)
                        Mesi = 44 * 12 + 5
                    Case Is >= DateSerial(2030, 1, 1)
                        Mesi = 44 * 12 + 7
                End Select

            ElseIf UCase(Sesso) = "F" Then
                Select Case DataPensione
                    Case Is < DateSerial(2012, 1, 1)
                        Mesi = 40 * 12
                    Case DateSerial(2012, 1, 1) To DateSerial(2012, 12, 31)
                        Mesi = 41 * 12 + 1
                    Case DateSerial(2013, 1, 1) To DateSerial(2013, 12, 31)
                        Mesi = 41 * 12 + 5
                    Case DateSerial(2014, 1, 1) To DateSerial(2015, 12, 31)
                        Mesi = 41 * 12 + 6
                    Case DateSerial(2016, 1, 1) To DateSerial(2018, 12, 31)
                        Mesi = 41 * 12 + 10
                    Case DateSerial(2019, 1, 1) To DateSerial(2026, 12, 31)
                        Mesi = 41 * 12 + 10
                    Case DateSerial(2027, 1, 1) To DateSerial(2028, 12, 31)
                        Mesi = 43 * 12 + 3
                    Case DateSerial(2029, 1, 1) To DateSerial(2030, 12, 31)
                        Mesi = 43 * 12 + 5
                    Case Is >= DateSerial(2030, 1, 1)
                        Mesi = 43 * 12 + 7
                End Select

            End If


        Else

            If UCase(Sesso) = "M" Then
                Select Case DataPensione
                    Case Is < DateSerial(2012, 1, 1)
                        Mesi = 40 * 12
                    Case DateSerial(2012, 1, 1) To DateSerial(2012, 12, 31)
                        Mesi = 42 * 12 + 1
                    Case DateSerial(2013, 1, 1) To DateSerial(2013, 12, 31)
                        Mesi = 42 * 12 + 5
                    Case DateSerial(2014, 1, 1) To DateSerial(2015, 12, 31)
                        Mesi = 42 * 12 + 6
                    Case DateSerial(2016, 1, 1) To DateSerial(2018, 12, 31)
                        Mesi = 42 * 12 + 10
                    Case DateSerial(2019, 1, 1) To DateSerial(2020, 12, 31)
                        Mesi = 42 * 12 + 3
                    Case DateSerial(2021, 1, 1) To DateSerial(2022, 12, 31)
                        Mesi = 42 * 12 + 6
                    Case DateSerial(2023, 1, 1) To DateSerial(2024, 12, 31)
                        Mesi = 42 * 12 + 9
                    Case DateSerial(2025, 1, 1) To DateSerial(2026, 12, 31)
                        Mesi = 43 * 12
                    Case DateSerial(2027, 1, 1) To DateSerial(2028, 12, 31)
                        Mesi = 44 * 12 + 3
                    Case DateSerial(2029, 1, 1) To DateSerial(2030, 12, 31)
                        Mesi = 44 * 12 + 5
                    Case Is >= DateSerial(2030, 1, 1)
                        Mesi = 44 * 12 + 7
                End Select

            ElseIf UCase(Sesso) = "F" Then
                Select Case DataPensione
                    Case Is < DateSerial(2012, 1, 1)
                        Mesi = 40 * 12
                    Case DateSerial(2012, 1, 1) To DateSerial(2012, 12, 31)
                        Mesi = 41 * 12 + 1
                    Case DateSerial(2013, 1, 1) To DateSerial(2013, 12, 31)
                        Mesi = 41 * 12 + 5
                    Case DateSerial(2014, 1, 1) To DateSerial(2015, 12, 31)
                        Mesi = 41 * 12 + 6
                    Case DateSerial(2016, 1, 1) To DateSerial(2018, 12, 31)
                        Mesi = 41 * 12 + 10
                    Case DateSerial(2019, 1, 1) To DateSerial(2020, 12, 31)
                        Mesi = 42 * 12 + 3
                    Case DateSerial(2021, 1, 1) To DateSerial(2022, 12, 31)
                        Mesi = 42 * 12 + 6
                    Case DateSerial(2023, 1, 1) To DateSerial(2024, 12, 31)
                        Mesi = 42 * 12 + 9
                    Case DateSerial(2025, 1, 1) To DateSerial(2026, 12, 31)
                        Mesi = 43 * 12
                    Case DateSerial(2027, 1, 1) To DateSerial(2028, 12, 31)
                        Mesi = 43 * 12 + 3
                    Case DateSerial(2029, 1, 1) To DateSerial(2030, 12, 31)
                        Mesi = 43 * 12 + 5
                    Case Is >= DateSerial(2030, 1, 1)
                        Mesi = 43 * 12 + 7
                End Select

            End If

        End If

        Return Mesi
    End Function

    ''' <summary>
    ''' Reads the early-retirement requirement in months from the RequisitiPensioneAnticipata table
    ''' of DsArchivi for the year of DataPensione. The year is clamped to 2012–2040, so 15/03/2045
    ''' uses 2040. Returns -1000 for a missing sex, an empty table or a failed lookup, and 0 when no
    ''' row matches the year.
    ''' </summary>
    Private Function MesiRichiestiPensioneAnticipata_Tabella(ByRef DataPensione As Date, ByVal Sesso As String, Optional ByRef TipoRichiesta As String = "Q100") As Integer

        Dim MesiUtili As Integer
        Dim MesiRichiesti As Integer
        Dim Anno As Integer
        Dim Messaggio As String

        If Not (UCase(Sesso) = "M" Or UCase(Sesso) = "F") Then
            Messaggio = "Non è stato specificato il sesso -PAN"
            MsgBar(Messaggio, 0)
            Return -1000
        End If

        If VbAvvioPensione.DsArchivi.Tables("RequisitiPensioneAnticipata").Rows.Count <= 0 Then
            Messaggio = "Manca archivio date pensione anticipata - PAN"
            MsgBar(Messaggio, 0)
            Return -1000
        End If

        Anno = DataPensione.Year
        If Anno < 2012 Then
            Anno = 2012
        ElseIf Anno > 2040 Then
            Anno = 2040
        End If

        Try
            ' The filter quotes the year. Rows are sorted by Anno ascending, and if several share
            ' the year, the last one is read.
            Dim Condizione As String = "Anno= '" & CStr(Anno) & "'"
            Dim Ordinamento As String = "Anno ASC"

            Dim dra() As DataRow = VbAvvioPensione.DsArchivi.Tables("RequisitiPensioneAnticipata").Select(Condizione, Ordinamento)
            If dra.Length > 0 Then

                If UCase(Sesso) = "M" Then
                    Dim RiferimentoRiga As Integer = dra.Length - 1
                    Dim AnnoPiuAttuale As Integer = dra(RiferimentoRiga).Item("Anno")
                    MesiUtili = dra(RiferimentoRiga).Item("MesiUomoTotale_A")

                ElseIf UCase(Sesso) = "F" Then
                    Dim RiferimentoRiga As Integer = dra.Length - 1
                    Dim AnnoPiuAttuale As Integer = dra(RiferimentoRiga).Item("Anno")
                    MesiUtili = dra(RiferimentoRiga).Item("MesiDonnaTotale_A")
                Else
                    MsgBox("Manca il sesso - Impossibile trovare data pensione", MsgBoxStyle.Exclamation, "Attenzione")
                    Return 0
                End If

            End If

        Catch ex As Exception
            Return -1000

        End Try

        Return MesiUtili

    End Function

    ''' <summary>
    ''' Fails on a birth date on or before 1/1/1930, and on a sex other than M or F in either case.
    ''' A Date left at Nothing is excluded from the first test and passes here;
    ''' RicalcolaDatePensione already rejects it before the steps run.
    ''' </summary>
    Private Function ControllaDataNascita_Sesso() As Boolean

        If Not C_Eta.DataNascita = Nothing And C_Eta.DataNascita <= DateSerial(1930, 1, 1) Then
            Dim Messaggio As String = "La data di nascita sembra errata"
            MsgBar(Messaggio, 0)
            AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
            Return False
        End If

        If Not (UCase(_Sesso) = "M" Or UCase(_Sesso) = "F") Then
            Dim Messaggio As String = "Non è stato specificato il sesso"
            MsgBar(Messaggio, 0)
            AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Builds one row for DsResoconti.DatePensione from this instance and from
    ''' VbAvvioPensione.DatiAnagrafe. Dates are written only when later than DataErrata, and the
    ''' option age only when positive, so results that were not found stay unset in the row. The
    ''' children count is read from the instance held by DatiAnagrafe.
    ''' </summary>
    Private Function AggiornaResontoDatePensione() As Boolean

        Dim nr As DataRow = VbAvvioPensione.DsResoconti.DatePensione.NewRow

        Try
            With nr
                !CodiceDipende = VbAvvioPensione.DatiAnagrafe.CodiceDipende
                !DataPensione = VbAvvioPensione.DatiAnagrafe.DataPensione
                !DataCessazione = VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro

                !NumeroFigliOpzioneDonna = VbAvvioPensione.DatiAnagrafe.C_DatePensionamento.NumeroFigliOpzioneDonna2023

                If _DataPensioneVecchiaia > DataErrata Then
                    !DataPensioneVecchiaia = _DataPensioneVecchiaia
                End If

                If _DataPensioneAnticipata > DataErrata Then
                    !DataPensioneAnticipata = _DataPensioneAnticipata
                End If

                If DataCompimento65Anni > DataErrata Then
                    !DataCompimento65Anni = DataCompimento65Anni
                End If

                If _DataPensioneDufficio > DataErrata Then
                    !DataPensionedufficio = _DataPensioneDufficio
                End If

                If _DataPensioneQuota100 > DataErrata Then
                    !DataPensioneQuota100 = _DataPensioneQuota100
                End If
                If _DataPensioneQuota102 > DataErrata Then
                    !DataPensioneQuota102 = _DataPensioneQuota102
                End If
                ' The Quota103 column takes the ordinary date, or the contributory one when only
                ' that exists; the contributory column is also written on its own below.
                If _DataPensioneQuota103 > DataErrata Then
                    !DataPensioneQuota103 = _DataPensioneQuota103
                ElseIf _DataPensioneQuota103_Contributivo > DataErrata Then
                    !DataPensioneQuota103 = _DataPensioneQuota103_Contributivo
                End If
                If _DataPensioneQuota103_Contributivo > DataErrata Then
                    !DataPensioneQuota103_Contributivo = _DataPensioneQuota103_Contributivo
                End If

                If _Data35AnniOpzioneDonna > DataErrata Then
                    !Data35AnniOpzioneDonna = _Data35AnniOpzioneDonna
                End If
                If _DataEtaOpzioneDonna > DataErrata Then
                    !DataEtaOpzioneDonna = _DataEtaOpzioneDonna
                End If
                If _DataOpzioneDonna > DataErrata Then
                    !DataOpzioneDonna = _DataOpzioneDonna
                End If
                If (_EtaOpzioneDonna > 0) Then
                    !EtaNecessariaOpzioneDonna = _EtaOpzioneDonna
                End If

                !AnniPensione = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.AnniPensione_DataPensione
                !MesiPensione = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.MesiPensione_Datapensione

            End With
            ' After the row is added, AcceptChanges marks the table's rows as unchanged, so no
            ' pending insert remains for a later update.
            VbAvvioPensione.DsResoconti.DatePensione.AddDatePensioneRow(nr)
            VbAvvioPensione.DsResoconti.DatePensione.AcceptChanges()

        Catch ex As Exception
            ' Any failure while filling the row is reported with its stack trace and returns False
            ' before the row is added.
            MostraErrore(ex, "Aggiorna date Resoconto: " & ex.StackTrace, "")
            Return False
        End Try

        Return True


    End Function


End Class
