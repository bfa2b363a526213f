' Keeps a 16-row table of service periods (years, months and days per row) and the dates of the
' main role, and derives from them the seniority totals for pension and buonuscita at several
' reference dates. The date and row setters refresh the affected partial results and, unless told
' not to, call Ricalcola. Ricalcola checks the input and then runs the private steps in a fixed
' order: role length, period totals, figurative pre-role start date, buonuscita totals, pension
' totals and finally the calculation type code. Totals are carried as day counts built as
' years*360 + months*30 + days, and DividiGiorni splits them back into years, months and days.
' Results are exposed as Friend fields, and some are written into VbAvvioPensione.DatiAnagrafe,
' which also supplies the cessation and TFS dates.
Imports GarmeTia
Public Class CslTabellaDatiUtiliPensione

    ''' <summary>
    ''' Rows 0 to 15 of the service table; an upper bound of 15 gives 16 elements. CalcolaRuolo
    ''' overwrites row 1 from the role dates, and row 0 is added as the cumulo share. Rows from 2
    ''' upward are the other periods. The Anni, Mesi, Giorni and ValidoPensione setters copy row 15
    ''' into row 0.
    ''' </summary>
    Dim C_Valori(15) As ClsValoriTabellaDatiUtiliPensione


    '{ Variabili utilizzate esternamente alla classe}

    Friend CalcoloEffettuato As Boolean = False    'Indica se i dati sono inseriti e se il c'è stato giò un calcolo valido
    Friend DatiInseriti_Errati As Boolean = False
    Friend ValoreErrato As Integer = -1000
    ''' <summary>
    ''' Sentinel meaning the date is not set. Every private date field starts at it, and the
    ''' calculations test that a date is greater than it before using it.
    ''' </summary>
    Friend DataErrata As Date = New Date(1900, 1, 1)
    Friend DatoErrore As String = ""

    '{Variabili Private}
    Private _DatoErrore As String = "Dati Utili Pensione: "
    Private _DatoErrore_Routine As String = "Calcola Dati Utili Pensione"

    #Region "Variabili private"
    Private _TipoServizi As String
    Private _Spiega As String = ""


    Private _GiorniTotRuolo As Integer = 0

    Private _GiorniTotPeriodo As Integer = 0

    Private _GiorniTotPensionePrimaDelRuolo As Integer = 0

    Private _GiorniTotPensioneSenzaRuolo As Integer = 0


    Private _DataFigurativaInizioPreruolo As Date = DataErrata
    Private _DataInizioruolo As Date = DataErrata
    Private _DataTermineRuolo As Date = DataErrata
    Private _DataTerminePeriodo As Date = DataErrata
    ''' <summary>
    ''' Always 31 December of the role end year, set only by TrovaDataFineAnno from the
    ''' DataTermineRuolo setter; CalcoloMesiDataPensione measures from the role end to this date.
    ''' </summary>
    Private _DataFineAnno As Date = DataErrata

    Private _TipoCalcoloPensione As String = ""

#End Region

    'Valori memorizzate nella classe per rendere veloce il calcolo 

    Friend GiorniTotaliPensione_DataPensione As Integer = 0
    ''' <summary>
    ''' Day totals at the role end, all filled by CalcoloMesiDataPensione: the plain one sums rows 1
    ''' up to the final index, the cumulo one adds row 0, and the end-of-year one also adds the span
    ''' to 31 December.
    ''' </summary>
    Friend GiorniTotaliPensioneConCumulo_DataPensione As Integer = 0
    Friend GiorniTotaliPensione_FineAnno As Integer = 0

    Friend GiorniTotaliBuonuscita_DataPensione As Integer = 0

    Friend AnniPensione_DataPensione As Integer
    Friend MesiPensione_DataPensione As Integer
    Friend GiorniPensione_DataPensione As Integer

    'dati utili automatici nel caso di anni risultanti = cumulo
    Friend AnniPensioneConCumulo_DataPensione As Integer
    Friend MesiPensioneConCumulo_DataPensione As Integer
    Friend GiorniPensioneConCumulo_DataPensione As Integer

    'dati utili automatici per il conguaglio di fine anno
    Friend AnniPensione_FineAnnoPensione As Integer
    Friend MesiPensione_FineAnnoPensione As Integer
    Friend GiorniPensione_FineAnnoPensione As Integer

    Friend AnniPeriodo_DataPeriodo As Integer
    Friend MesiPeriodo_DataPeriodo As Integer
    Friend GiorniPeriodo_DataPeriodo As Integer

    'dati utili automatici per il conguaglio di fine anno
    Friend AnniPeriodo_FineAnnoPeriodo As Integer
    Friend MesiPeriodo_FineannoPeriodo As Integer
    Friend GiorniPeriodo_FineAnnoPeriodo As Integer

    Friend AnniBuonuscita As Integer
    Friend MesiBuonuscita As Integer
    Friend GiorniBuonuscita As Integer


    ''' <summary>
    ''' Set by TrovaTipoCalcoloPensione: code R with 120, M with the months from 31/12/1995 to the
    ''' cessation date, C with 0.
    ''' </summary>
    Friend MesiDa92 As Integer = 0
    Friend CodiceTipoCalcoloPensione As String = ""

    Public Sub New()

        ' Creates every row and stores its own index in it. Rows 7 and 10 to 15 are flagged as not
        ' valid for buonuscita; the other rows keep the row class default.
        For iInd As Integer = 0 To 15
            C_Valori(iInd) = New ClsValoriTabellaDatiUtiliPensione
            C_Valori(iInd).Indice = iInd
            Select Case iInd
                Case 7, 10 To 15
                    C_Valori(iInd).ValidoBuonuscita = False
            End Select
        Next

    End Sub

    ''' <summary>
    ''' Passing CkRicalcola = False lets a caller set several values and then run Ricalcola once.
    ''' The role and period partial results are still refreshed on every set.
    ''' </summary>
    Public Property DataInizioruolo(Optional ByVal CkRicalcola As Boolean = True) As Date
        Get
            Return _DataInizioruolo
        End Get
        Set(ByVal value As Date)
            _DataInizioruolo = value
            ' The role length and the period length both start from this date, so both are
            ' refreshed.
            CalcolaRuolo()
            CalcolaMesiDataPeriodo()
            If CkRicalcola Then Ricalcola()

        End Set
    End Property

    Public Property DataTermineRuolo(Optional ByVal CkRicalcola As Boolean = True) As Date

        Get
            Return _DataTermineRuolo
        End Get
        Set(ByVal value As Date)
            _DataTermineRuolo = value
            ' The year end must be updated before any recalculation, because
            ' CalcoloMesiDataPensione measures from the role end to _DataFineAnno.
            TrovaDataFineAnno()
            CalcolaRuolo()
            If CkRicalcola Then Ricalcola()

        End Set
    End Property

    Public Property DataTerminePeriodo(Optional ByVal CkRicalcola As Boolean = True) As Date
        Get
            Return _DataTerminePeriodo
        End Get
        Set(ByVal value As Date)
            _DataTerminePeriodo = value
            CalcolaMesiDataPeriodo()
            If CkRicalcola Then Ricalcola()
        End Set
    End Property

    Friend Property Anni(Indice As Integer, Optional ByVal CkRicalcola As Boolean = True) As Integer
        Get
            Return C_Valori(Indice).Anni(True)

        End Get
        Set(ByVal value As Integer)
            C_Valori(Indice).Anni(True) = value
            ' A value entered on row 15 also lands in row 0, which is the row summed as the cumulo
            ' share.
            If Indice = 15 Then
                C_Valori(0).Anni(True) = value
            End If
            If CkRicalcola Then Ricalcola()
        End Set
    End Property

    Friend Property Mesi(Indice As Integer, Optional ByVal CkRicalcola As Boolean = True) As Integer

        Get
            Return C_Valori(Indice).Mesi(True)

        End Get
        Set(ByVal value As Integer)
            C_Valori(Indice).Mesi(True) = value
            If Indice = 15 Then
                C_Valori(0).Mesi(True) = value

            End If
            If CkRicalcola Then Ricalcola()
        End Set
    End Property

    Friend Property Giorni(Indice As Integer, Optional ByVal CkRicalcola As Boolean = True) As Integer
        Get
            Return C_Valori(Indice).Giorni(True)

        End Get
        Set(ByVal value As Integer)
            C_Valori(Indice).Giorni(True) = value
            If Indice = 15 Then
                C_Valori(0).Giorni(True) = value
            End If
            If CkRicalcola Then Ricalcola()
        End Set
    End Property

    Friend Property ValidoPensione(Indice As Integer, Optional ByVal CkRicalcola As Boolean = True) As Integer
        Get
            Return C_Valori(Indice).ValidoPensione

        End Get
        Set(ByVal value As Integer)
            C_Valori(Indice).ValidoPensione = value
            If Indice = 15 Then
                C_Valori(0).ValidoPensione = value

            End If
            If CkRicalcola Then Ricalcola()
        End Set
    End Property


    Friend Property ValidoBuonuscita(Indice As Integer, Optional ByVal CkRicalcola As Boolean = True) As Integer
        Get
            Return C_Valori(Indice).ValidoBuonuscita

        End Get
        Set(ByVal value As Integer)
            ' Unlike the other row setters, this flag is not copied from row 15 to row 0.
            C_Valori(Indice).ValidoBuonuscita = value

            If CkRicalcola Then Ricalcola()
        End Set
    End Property

    Friend Property TipoServizi(Indice As Integer, Optional ByVal CkRicalcola As Boolean = True) As String
        Get
            Return C_Valori(Indice).TipoServizi

        End Get
        Set(ByVal value As String)
            ' Only stores the text. CkRicalcola is accepted, but no recalculation is run.
            C_Valori(Indice).TipoServizi = value

        End Set
    End Property

    Friend ReadOnly Property GiorniTotaliPensione(ByVal Indice As Integer) As Integer
        Get
            GiorniTotaliPensione = C_Valori(Indice).GiorniTotaliPensione
        End Get

    End Property


    Friend ReadOnly Property GiorniTotaliBuonuscita(ByVal Indice As Integer) As Integer
        Get
            GiorniTotaliBuonuscita = C_Valori(Indice).GiorniTotaliBuonuscita
        End Get

    End Property

    Friend ReadOnly Property DataFigurativaInizioPreruolo As Date
        Get
            Return _DataFigurativaInizioPreruolo
        End Get
    End Property
    Friend ReadOnly Property GiorniTotRuolo As Integer
        Get
            Return _GiorniTotRuolo
        End Get
    End Property

    Friend ReadOnly Property GiorniTotPensioneSenzaRuolo As Integer
        Get
            Return _GiorniTotPensioneSenzaRuolo
        End Get
    End Property


    'QUESTA DEVE ESSERE PRIVATA MA SICCOME LE VARIABILI E I METODI DEVONO ESSERE DICHIARAE PRIMA IO NON LO POSSO FARE QUI MA NELLE CLASSI RADICE QUESTO METODO è PRIVATO
    Friend Function Ricalcola() As Boolean
        'crea la tabella pre pensione in base alla data richiesta
        ' e alla data in cui è andato in pensione
        CalcoloEffettuato = False
        ' DatiInseriti_Errati becomes True again only when ControllaEsattezzadati rejects the
        ' input. This lets callers tell a rejected input from a figurative date that could not be
        ' found.
        DatiInseriti_Errati = False

        AnniBuonuscita = 0
        MesiBuonuscita = 0
        GiorniBuonuscita = 0

        AnniPensione_DataPensione = 0
        MesiPensione_DataPensione = 0
        GiorniPensione_DataPensione = 0

        AnniPensione_FineAnnoPensione = 0
        MesiPensione_FineAnnoPensione = 0
        GiorniPensione_FineAnnoPensione = 0

        AnniPensioneConCumulo_DataPensione = 0
        MesiPensioneConCumulo_DataPensione = 0
        GiorniPensioneConCumulo_DataPensione = 0
        Dim MsgTxt As String = ""
        Dim MsgTime As Short = 0

        ' Sending an empty text with time 0 to MsgBar replaces any earlier message before the
        ' check.
        MsgBar(MsgTxt, MsgTime)

        Try

            Dim Errore As Integer = 0


            'Controllo che i dati siano stati inseriti

            If ControllaEsattezzadati(Errore) = False Then

                ' ControllaEsattezzadati also sets an error code from 1 to 7, but only its Boolean
                ' result is used here.
                MsgTxt = "I dati utili a pensione sembrano errati"
                MsgTime = CShort(0)
                MsgBar(MsgTxt, MsgTime)
                DatiInseriti_Errati = True
                Return (False)

            End If

            ' Order matters. CalcolaRuolo fills row 1, which the pension and buonuscita sums start
            ' from. TrovaDatiFigurativi must come before TrovaTipoCalcoloPensione, which reads the
            ' figurative date.
            CalcolaRuolo()

            CalcolaMesiDataPeriodo()


            TrovaDatiFigurativi()

            ' When the figurative date is missing, the method stops with CalcoloEffettuato still
            ' False. The buonuscita and pension fields reset above stay at zero.
            If _DataFigurativaInizioPreruolo = DataErrata Then
                Return (CalcoloEffettuato)

            End If

            CalcoloAnniBuonuscita()

            'Qui stiamo valutando la data finale della pensione
            CalcoloMesiDataPensione()

            ' Runs last because it needs the figurative date, and it writes the contributivo start
            ' date into DatiAnagrafe.
            TrovaTipoCalcoloPensione()

        Catch ex As Exception

            MostraErrore(ex, "Crea Riga DatiUtili", "")

        End Try

        CalcoloEffettuato = True
        Return (CalcoloEffettuato)

    End Function

    ''' <summary>
    ''' Writes the role length into row 1 and into _GiorniTotRuolo. For 2 years, 3 months and 10
    ''' days the total is 720 + 90 + 10 = 820. Unset or reversed dates set row 1 and the total to
    ''' zero.
    ''' </summary>
    Private Sub CalcolaRuolo()

        Dim Anni As Integer = 0
        Dim Mesi As Integer = 0
        Dim Giorni As Integer = 0

        If _DataInizioruolo > DataErrata And _DataTermineRuolo > DataErrata And _DataInizioruolo <= _DataTermineRuolo Then

            CalcDiffDate(_DataInizioruolo, _DataTermineRuolo, Anni, Mesi, Giorni, True)

            C_Valori(1).Giorni(True) = Giorni
            C_Valori(1).Mesi(True) = Mesi
            C_Valori(1).Anni(True) = Anni

            _GiorniTotRuolo = Anni * 360 + Mesi * 30 + Giorni


        Else
            C_Valori(1).Giorni(True) = 0
            C_Valori(1).Mesi(True) = 0
            C_Valori(1).Anni(True) = 0

            _GiorniTotRuolo = 0
        End If

    End Sub

    Private Sub TrovaDataFineAnno()

        If _DataTermineRuolo > DataErrata Then

            Dim AnnoFine As Integer = _DataTermineRuolo.Year
            _DataFineAnno = DateSerial(AnnoFine, 12, 31)

        Else
            _DataFineAnno = DataErrata
        End If

    End Sub

    ''' <summary>
    ''' Adds up the years, months and days of rows 2 to 9 that are flagged valid for pension,
    ''' normalises them, and asks TrovaDataFigurativa for the date that far back from the role
    ''' start. Without a role start, the figurative date goes back to the sentinel.
    ''' </summary>
    Private Sub TrovaDatiFigurativi()


        Dim AM0 As Integer = 0
        Dim MM0 As Integer = 0
        Dim GM0 As Integer = 0
        Dim GiorniTotRuoloSenzaAltroPostorno As Integer = 0

        If _DataInizioruolo = DataErrata Then
            _DataFigurativaInizioPreruolo = DataErrata
            Exit Sub
        End If
        MM0 = 0
        AM0 = 0
        GM0 = 0
        GiorniTotRuoloSenzaAltroPostorno = 0

        For Indice As Integer = 2 To 9


            ' QUI IL DATO DI PENSIONE SI RIFERISCE AL TOTALE DELLA PENSIONE SENZA I NON VALIDI
            GiorniTotRuoloSenzaAltroPostorno = GiorniTotRuoloSenzaAltroPostorno + C_Valori(Indice).GiorniTotaliPensione

            If C_Valori(Indice).ValidoPensione = True Then

                AM0 = AM0 + C_Valori(Indice).Anni(True)
                MM0 = MM0 + C_Valori(Indice).Mesi(True)
                GM0 = GM0 + C_Valori(Indice).Giorni(True)

            End If

        Next

        Dim AP0G As Integer
        Dim MP0G As Integer
        Dim GP0G As Integer


        DividiGiorni(GiorniTotRuoloSenzaAltroPostorno, AP0G, MP0G, GP0G, 0)

        ' Normalises with 30-day months and 12-month years: 45 days become 1 month and 15 days,
        ' then 14 months become 1 year and 2 months.
        MM0 = MM0 + GM0 \ 30
        GM0 = GM0 Mod 30

        AM0 = AM0 + MM0 \ 12
        MM0 = MM0 Mod 12


        Dim Data_InizioFigur As Date = DataErrata

        ' Data_InizioFigur starts at the sentinel. If TrovaDataFigurativa gives up without a
        ' match, it stays in 1900 and fails the 1950 test below.
        TrovaDataFigurativa(Data_InizioFigur, _DataInizioruolo, AM0, MM0, GM0)

        ' A date up to 1 January 1950 counts as a failed search. A critical message is shown and
        ' the sentinel is stored, which makes Ricalcola stop.
        If Data_InizioFigur > New Date(1950, 1, 1) Then

            _DataFigurativaInizioPreruolo = Data_InizioFigur

        Else
            MsgBox("Attenzione i dati inseriti sembrano errati -  Calcolo probabilemente errato", vbCritical, "Trova Data Figurativa")

            _DataFigurativaInizioPreruolo = DataErrata


        End If

    End Sub

    ''' <summary>
    ''' Looks for the start date whose distance to the role start, taken as years*360 + months*30 +
    ''' days, equals _AP years, _MP months and _GP days. It begins on the first day of the
    ''' role-start month, moved back _AP years and _MP + 1 months, then steps one day at a time.
    ''' Example: role start 15/09/1990 with 10 years, 2 months and 5 days begins at 01/06/1980, with
    ''' a target of 3600 + 60 + 5 = 3665.
    ''' </summary>
    Private Sub TrovaDataFigurativa(ByRef Data_Figurativa As Date, ByVal Data_InizioRuolo As Date, ByVal _AP As Integer, ByVal _MP As Integer, ByVal _GP As Integer)
        'Questa funzione trova la data di inizio pre ruolo in modo che il totale sia uguale ESATTAMENTE A 
        'AP -MP -GP 
        Dim varAnno As Integer = 0
        Dim VarMese As Integer = 0
        Dim varGiorno As Integer = 0

        Dim GiornidaTorvare As Integer = _AP * 365 + _MP * 30 + _GP + _AP \ 4

        Dim GiornidaCalcolare As Integer = _AP * 360 + _MP * 30 + _GP


        Dim AnnoF As Integer = Data_InizioRuolo.Year
        Dim MeseF As Integer = Data_InizioRuolo.Month

        'data il mese e l'anno trovo quindi la differenza fra gli interi fra questa data e la data  _AP 
        Dim dataPartenza As Date = DateSerial(AnnoF, MeseF, 1)

        dataPartenza = dataPartenza.AddYears(-_AP)

        dataPartenza = dataPartenza.AddMonths(-(_MP + 1))

        Dim contProtezione As Integer = 0

        Do
            '   ' se mese è febbraio il ciclo è sbagiliato

            Dim DataTempo As Date = DateSerial(dataPartenza.Year, dataPartenza.Month + 1, 1)

            DataTempo = DataTempo.AddDays(-1)

            Dim MeseGiorni As Integer = DataTempo.Day
            ' The gap between 30 days and the real month length is the tolerance below: a 31-day
            ' month gives -1, a 28-day month gives 2 and a 30-day month gives 0. In a 30-day month
            ' only an exact day count stops the search.
            Dim GiorniAggiunti As Integer = 30 - MeseGiorni

            CalcDiffDate(dataPartenza, Data_InizioRuolo, varAnno, VarMese, varGiorno, False)

            Dim Differenza As Integer = varAnno * 360 + VarMese * 30 + varGiorno

            Dim DifferenzaDifferenz As Integer = GiornidaCalcolare - Differenza
            ' data inizio ruolo è maggiore come numero finale rispetto alla 
            If varAnno = _AP And VarMese = _MP And varGiorno = _GP Then
                Data_Figurativa = dataPartenza
                Exit Do

            Else


                ' Within tolerance, the current date is accepted. Otherwise a positive remainder
                ' means the distance is too short, so the start moves one day earlier; a negative
                ' one moves it one day later.
                If (Math.Abs(DifferenzaDifferenz) <= Math.Abs(GiorniAggiunti)) Then
                    Data_Figurativa = dataPartenza
                    Exit Do
                ElseIf DifferenzaDifferenz > 0 Then
                    dataPartenza = dataPartenza.AddDays(-1)

                ElseIf DifferenzaDifferenz < 0 Then
                    dataPartenza = dataPartenza.AddDays(+1)


                End If

                contProtezione = contProtezione + 1

                ' After 301 steps the loop ends without writing Data_Figurativa, so the caller's
                ' value stays in place.
                If contProtezione > 300 Then
                    '  probabilmente c'è un loop errato
                    Exit Do
                End If

            End If

        Loop

        Exit Sub

    End Sub

    ''' <summary>
    ''' Builds the seniority at the period end from three parts: the days from role start to period
    ''' end, the rows from 2 up to the final index for that date, and row 0. The sum goes into the
    ''' DataPeriodo fields. It then adds the months and days from the period end to 31 December of
    ''' the same year for the FineAnnoPeriodo fields. Unset or reversed dates leave all six fields
    ''' at zero.
    ''' </summary>
    Private Sub CalcolaMesiDataPeriodo()
        ' calcola i Giorni fra data inizio Ruolo  e data Periodo e per portarlo a fine anno relativo 
        'DataFinePeriodo e nei campi aggiuntivi

        AnniPeriodo_DataPeriodo = 0
        MesiPeriodo_DataPeriodo = 0
        GiorniPeriodo_DataPeriodo = 0

        AnniPeriodo_FineAnnoPeriodo = 0
        MesiPeriodo_FineannoPeriodo = 0
        GiorniPeriodo_FineAnnoPeriodo = 0


        Dim GiorniPeriodo As Integer = 0
        If _DataInizioruolo > DataErrata And _DataTerminePeriodo > DataErrata And _DataInizioruolo <= _DataTerminePeriodo Then
            Dim AnniT As Integer = 0
            Dim MesiT As Integer = 0
            Dim GiorniT As Integer = 0

            CalcDiffDate(_DataInizioruolo, _DataTerminePeriodo, AnniT, MesiT, GiorniT, True)

            GiorniPeriodo = AnniT * 360 + MesiT * 30 + GiorniT

        Else
            Exit Sub

        End If

        Dim TrovatoIndiceFinale As Integer = 0
        ' TrovaIndiceFinale gives the last row to include for the period end. Rows from 2 up to it
        ' are summed, so a final index below 2 adds nothing.
        TrovaIndiceFinale(TrovatoIndiceFinale, _DataTerminePeriodo)

        ' Holds row 0's day total, which is added as the cumulo share.
        Dim AnniRuoloPensione As Integer = C_Valori(0).GiorniTotaliPensione

        Dim GiorniAltreSistemazioni As Integer = 0

        For iIndice As Integer = 2 To TrovatoIndiceFinale

            GiorniAltreSistemazioni = GiorniAltreSistemazioni + C_Valori(iIndice).GiorniTotaliPensione

        Next

        Dim GiorniTotaliPeriodo As Integer = GiorniPeriodo + GiorniAltreSistemazioni + AnniRuoloPensione
        DividiGiorni(GiorniTotaliPeriodo, AnniPeriodo_DataPeriodo, MesiPeriodo_DataPeriodo, GiorniPeriodo_DataPeriodo, 0)


        Dim AnnoFine As Integer = _DataTerminePeriodo.Year     'è stato danto per scontato che data inizio ruolo e data termine periodo siano nello stesso anno e quindi che si valuta solo data termine periodo all'inizio anno
        Dim DataFineAnno As Date = DateSerial(AnnoFine, 12, 31)


        Dim AnniDaFineAnno As Integer = 0
        Dim MesiDaFineAnno As Integer = 0
        Dim GiorniDaFineAnno As Integer = 0

        CalcDiffDate(_DataTerminePeriodo, DataFineAnno, AnniDaFineAnno, MesiDaFineAnno, GiorniDaFineAnno, False)

        Dim GiorniTotaliFineAnno As Integer = 0

        ' Example: a total of 10000 days, with 3 months and 1 day left to the year end, gives
        ' 10000 + 90 + 1 = 10091. If the span does not fall in the same year, a message is shown
        ' and the end-of-year fields are split from 0.
        If AnniDaFineAnno = 0 Then      'se l'anno è lo stesso
            GiorniTotaliFineAnno = GiorniTotaliPeriodo + MesiDaFineAnno * 30 + GiorniDaFineAnno
        Else
            MsgBox("Calcolo data Fine Anno Periodo errato", vbCritical, "Attenzione")
        End If

        DividiGiorni(GiorniTotaliFineAnno, AnniPeriodo_FineAnnoPeriodo, MesiPeriodo_FineannoPeriodo, GiorniPeriodo_FineAnnoPeriodo, 0)

        Exit Sub

    End Sub

    ''' <summary>
    ''' Sums the row day totals from 1 up to the final index for the role end, which gives the
    ''' seniority without cumulo. Adding row 0 gives the cumulo figure, and adding the months and
    ''' days from the role end to _DataFineAnno gives the end-of-year figure. Each figure is split
    ''' into its fields, and the three day totals are stored last.
    ''' </summary>
    Private Sub CalcoloMesiDataPensione()
        'questo calcolo va fatto per trovare l'anzianità totale sia perché il calcolo per l'anzianità è fatto con il totale che per trovare gli anni da data pensione alal fine dell'anno che sono ovviamente ruolo


        AnniPensioneConCumulo_DataPensione = 0
        MesiPensioneConCumulo_DataPensione = 0
        GiorniPensioneConCumulo_DataPensione = 0

        AnniPensione_DataPensione = 0
        MesiPensione_DataPensione = 0
        GiorniPensione_DataPensione = 0

        '{Ora calcolo la fine dell'anno per la pensione e poi lo aggiungo all'indice }

        AnniPensione_FineAnnoPensione = 0
        MesiPensione_FineAnnoPensione = 0
        GiorniPensione_FineAnnoPensione = 0

        MesiDa92 = 0


        GiorniTotaliPensione_DataPensione = 0
        GiorniTotaliPensioneConCumulo_DataPensione = 0
        GiorniTotaliPensione_FineAnno = 0
        '{ Devo calcolare anni ,mesi e giorni a data pensione  e gli anni per fine ruolo con cumulo}


        Dim GiorniTotaliAnteCumuloDataPensione As Integer = 0


        'siccome i dati sono la somma , io devo prendere la sola somma all'indice fino al termine ruolo e togliere da 11 il termine ruoli



        Dim AnniPeriodoPensione As Integer = C_Valori(0).GiorniTotaliPensione

        'qui  Prendo solo le gericche antecedenti e mentre adesso prendevo anche quelle integrative.
        Dim TrovatoIndiceFinale As Integer = 0


        TrovaIndiceFinale(TrovatoIndiceFinale, _DataTermineRuolo)


        For IndiceRuolo As Integer = 1 To TrovatoIndiceFinale

            GiorniTotaliAnteCumuloDataPensione = GiorniTotaliAnteCumuloDataPensione + C_Valori(IndiceRuolo).GiorniTotaliPensione


        Next

        Dim GiorniTotaliConCumuloDataPensione As Integer
        GiorniTotaliConCumuloDataPensione = GiorniTotaliAnteCumuloDataPensione + AnniPeriodoPensione


        DividiGiorni(GiorniTotaliAnteCumuloDataPensione, AnniPensione_DataPensione, MesiPensione_DataPensione, GiorniPensione_DataPensione, 0)


        DividiGiorni(GiorniTotaliConCumuloDataPensione, AnniPensioneConCumulo_DataPensione, MesiPensioneConCumulo_DataPensione, GiorniPensioneConCumulo_DataPensione, 0)


        'Adesso devo valutare  il calcolo per la fine anno

        Dim AnniDaDataPensioneAFineAnno As Integer = 0
        Dim MesiDaDataPensioneAFineAnno As Integer = 0
        Dim GiorniDaDataPensioneAFineAnno As Integer = 0


        ' Example: a cumulo total of 12000 days, with 2 months and 10 days from the role end to 31
        ' December, gives 12000 + 60 + 10 = 12070. A span with nonzero years shows a message and
        ' leaves the end-of-year total at 0.
        CalcDiffDate(_DataTermineRuolo, _DataFineAnno, AnniDaDataPensioneAFineAnno, MesiDaDataPensioneAFineAnno, GiorniDaDataPensioneAFineAnno, False)


        Dim GiorniTotaliFineAnno As Integer = 0
        If AnniDaDataPensioneAFineAnno = 0 Then     'se l'anno è lo stesso
            GiorniTotaliFineAnno = GiorniTotaliConCumuloDataPensione + MesiDaDataPensioneAFineAnno * 30 + GiorniDaDataPensioneAFineAnno
        Else
            MsgBox("Calcolo data Fine Anno errato", vbCritical, "Attenzione")

        End If

        DividiGiorni(GiorniTotaliFineAnno, AnniPensione_FineAnnoPensione, MesiPensione_FineAnnoPensione, GiorniPensione_FineAnnoPensione, 0)


        GiorniTotaliPensione_DataPensione = GiorniTotaliAnteCumuloDataPensione
        GiorniTotaliPensioneConCumulo_DataPensione = GiorniTotaliConCumuloDataPensione
        GiorniTotaliPensione_FineAnno = GiorniTotaliFineAnno

        Return

    End Sub

    ''' <summary>
    ''' Sums the buonuscita day totals of rows 1 up to the final index for the service date, without
    ''' row 0, and splits the sum into the Buonuscita fields. The service date is the TFS date when
    ''' TipoCalcoloTFS_TFR is 1, otherwise the cessation date. It can be called on its own, but row
    ''' 1 is only current after CalcolaRuolo.
    ''' </summary>
    Public Sub CalcoloAnniBuonuscita()


        '{ Devo calcolare anni ,mesi e giorni a data pensione  e gli anni per fine ruolo con cumulo}

        GiorniTotaliBuonuscita_DataPensione = 0

        Dim GiorniTotaliDataBuonuscita As Integer = 0

        ' siccome i dati sono la somma , io devo prendere la sola somma all'indice fino
        ' alla data TFS o Cessazione ed eliminare i successivi

        ' calcola il totale alla data Buonuscita/ Cessazione
        Dim DataCalcoloServizio As Date
        If VbAvvioPensione.DatiAnagrafe.TipoCalcoloTFS_TFR = 1 Then
            DataCalcoloServizio = VbAvvioPensione.DatiAnagrafe.DataCalcoloTFS
        Else
            DataCalcoloServizio = VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro
        End If

        Dim TrovatoIndiceFinale As Integer = 0


        TrovaIndiceFinale(TrovatoIndiceFinale, DataCalcoloServizio)


        For Indice As Integer = 1 To TrovatoIndiceFinale
            GiorniTotaliDataBuonuscita = GiorniTotaliDataBuonuscita + C_Valori(Indice).GiorniTotaliBuonuscita

        Next
        DividiGiorni(GiorniTotaliDataBuonuscita, AnniBuonuscita, MesiBuonuscita, GiorniBuonuscita, 0)

        GiorniTotaliBuonuscita_DataPensione = GiorniTotaliDataBuonuscita

        Return

    End Sub

    ''' <summary>
    ''' Chooses the code from how many whole months the figurative start lies before 31/12/1995.
    ''' More than 216 gives R, 1 to 216 gives M, and 0 gives C, as does a start on or after that
    ''' date. Example: a gap of 20 years and 11 months is 251 months, which gives R with MesiDa92 =
    ''' 120. Without a figurative date nothing changes.
    ''' </summary>
    Friend Sub TrovaTipoCalcoloPensione()
        If _DataFigurativaInizioPreruolo <= DataErrata Then
            Exit Sub

        End If
        CodiceTipoCalcoloPensione = ""
        MesiDa92 = 0

        Dim GgFig As Integer
        Dim GgPre As Integer
        Dim GgGen As Integer

        Dim AnzianitaAlServizio_AnzianitàTotaleNonFigurativa As Integer = 0


        If _DataFigurativaInizioPreruolo >= New Date(1995, 12, 31) Then
            MesiDa92 = 0
            CodiceTipoCalcoloPensione = "C"

        Else

            CalcDiffDate(_DataFigurativaInizioPreruolo, New Date(1995, 12, 31), GgFig, GgPre, GgGen, True)

            Dim TotMesi As Integer = GgFig * 12 + GgPre
            ' A negative count is clamped to 0, so it falls into the C case.
            If TotMesi < 0 Then TotMesi = 0
            Select Case TotMesi

                Case Is > 216 '31/12/1977
                    CodiceTipoCalcoloPensione = "R"
                    MesiDa92 = 120

                Case 1 To 216
                    CodiceTipoCalcoloPensione = "M"

                    ' DateDiff with "m" counts the month boundaries crossed from 31/12/1995 to the
                    ' cessation date.
                    MesiDa92 = CInt(DateDiff("m", New Date(1995, 12, 31), VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro))

                Case Is <= 0

                    MesiDa92 = 0
                    CodiceTipoCalcoloPensione = "C"


            End Select

        End If


        'Stabilisce anche la data inizio contributivo
        If VbAvvioPensione.DatiAnagrafe.CodiceTipoCalcoloPensione = "R" Then
            ' This branch reads the code stored in DatiAnagrafe, not the CodiceTipoCalcoloPensione
            ' computed above. For R, without the all-contributivo option, a cessation on or after
            ' 31/12/2011 gives 1/1/2012 and an earlier cessation gives the cessation date plus 10
            ' years. With the option the date is 1/1/1996.
            If VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro >= New Date(2011, 12, 31) And Not VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo Then

                VbAvvioPensione.DatiAnagrafe.DataInizioContributivo = (New Date(2011, 12, 31)).AddDays(1)
            ElseIf VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro < New Date(2011, 12, 31) And Not VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo Then

                VbAvvioPensione.DatiAnagrafe.DataInizioContributivo = VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro
                VbAvvioPensione.DatiAnagrafe.DataInizioContributivo = VbAvvioPensione.DatiAnagrafe.DataInizioContributivo.AddYears(10)
            ElseIf VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo Then


                VbAvvioPensione.DatiAnagrafe.DataInizioContributivo = (New Date(1995, 12, 31)).AddDays(1)
            End If

        ElseIf VbAvvioPensione.DatiAnagrafe.CodiceTipoCalcoloPensione = "M" Then
            VbAvvioPensione.DatiAnagrafe.DataInizioContributivo = (New Date(1995, 12, 31)).AddDays(1)
        ElseIf VbAvvioPensione.DatiAnagrafe.CodiceTipoCalcoloPensione = "C" Then
            ' For C, the start is DataImmissioneEconomica moved back by InizioRuoloMesi months.
            VbAvvioPensione.DatiAnagrafe.DataInizioContributivo = VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica.AddMonths(-VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.InizioRuoloMesi)


        End If

        Exit Sub

    End Sub

    ''' <summary>
    ''' Returns False with a code: 1 for an unset role date, 2 for a reversed range, and 3 to 7 when
    ''' day totals exceed the limits below, tested in order. Role days here are real calendar days
    ''' from DateDiff, while the other rows use their stored GiorniTotaliPensione.
    ''' </summary>
    Private Function ControllaEsattezzadati(ByRef Errore As Integer) As Boolean
        'Verifica che siano stati inseriti tutti i dati necessari

        If _DataInizioruolo <= DataErrata Or _DataTermineRuolo <= DataErrata Then
            Errore = 1
            Return False

        ElseIf _DataInizioruolo > _DataTermineRuolo Then
            Errore = 2
            Return False

        Else


            Dim GiorniRuolo As Integer


            GiorniRuolo = DateDiff(DateInterval.Day, _DataInizioruolo, _DataTermineRuolo)


            'calcola gli altri prerui
            Dim GiorniNonRuolo As Integer = 0

            ' Rows 2 to 13 are pooled. Row 14 is checked on its own, and rows 0, 1 and 15 are not
            ' counted.
            For XIndice As Integer = 2 To 13

                GiorniNonRuolo = GiorniNonRuolo + C_Valori(XIndice).GiorniTotaliPensione

            Next

            ' The limits are inclusive: exactly 18000, 10800 or 21600 days still passes.
            If GiorniRuolo > 18000 Then

                Errore = 3
                Return False


            ElseIf GiorniNonRuolo > 18000 Then
                Errore = 4
                Return False


            ElseIf GiorniRuolo + GiorniNonRuolo > 18000 Then
                Errore = 5
                Return False


            ElseIf C_Valori(14).GiorniTotaliPensione > 10800 Then
                Errore = 6
                Return False

            ElseIf GiorniRuolo + GiorniNonRuolo + C_Valori(14).GiorniTotaliPensione > 21600 Then
                Errore = 7

                Return False
            Else
                'ottimo
                Return True

            End If

        End If

    End Function


End Class
