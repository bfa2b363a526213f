''' <summary>
''' Holds the personal and career data entered on a registry form, turns its date strings into Date
''' values and keeps the derived pension dates and ages in step. Missing or invalid dates are stored
''' as the sentinel DataErrata, and validity is tested by comparing against it. Setters pass their
''' values to the collaborators (C_Eta, C_Carriera, C_Pensione_CalcoliDatiUtili, C_DateTFS_TFR,
''' CAV_DatePensionamento). When EffettuaRicalcolo is True, they also rebuild the pension date, the
''' end-of-work date and the maximum retributive percentage in a fixed order. Validation problems
''' are recorded in _DatoErrore and read through DatoErrore rather than raised.
''' </summary>
Public Class ClsDatiFormAnagrafe
    ''' <summary>
    ''' The collaborators below receive the values set in this class through their properties. The
    ''' constructor replaces C_Eta and C_DatePensionamento, so the instances created on these lines
    ''' are not the ones in use.
    ''' </summary>
    Friend C_Carriera As New Clscarriera
    Friend C_Pensione_CalcoliDatiUtili As ClsPensione_CalcoloDatiUtili = New ClsPensione_CalcoloDatiUtili
    Friend C_Eta As VbClassiPensione.ClsEta = New VbClassiPensione.ClsEta
    Friend C_DatePensionamento As ClsDatePensionamento = New ClsDatePensionamento
    Friend C_DateTFS_TFR As New ClsDateTFS_TFR
    ''' <summary>
    ''' Sentinel for a missing or invalid date. Every date field starts at it, and parse and range
    ''' failures fall back to it. Validity tests compare against it with = or &gt;.
    ''' </summary>
    Friend DataErrata As Date = #1/1/1900#
    Friend CalcoloEffettuato As Boolean = False 'questo servirà per salvare i dati di anagrafe una sola volta
    Friend ValoreErrato As Integer = -1000 'è uno stesso valore per tutta l'applicazione che serve per memorizzare un dato errato in un integher
    ''' <summary>
    ''' Last validation message. Setters and checks overwrite it, and only
    ''' ControllaEsattezzaDateImmissione resets it to empty. DatoErrore adds a prefix when it is
    ''' read.
    ''' </summary>
    Private _DatoErrore As String = "Dati Anagrafe: "
    Private _DataNascitaP As String = "" 'le date non avvalorate diventanp nel database date non valide e sono quidi gestibili
    Private _DataNascita As Date = DataErrata
    Private _Sesso As String = "M"
    Private _DataImmissioneEconomicaP As String = "" 'le date non avvalorate diventanp nel database date non valide e sono quidi gestibili
    Private _DataImmissioneEconomica As Date = DataErrata
    Private _DataImmissioneGiuridicaP As String = "" 'le date non avvalorate diventanp nel database date non valide e sono quidi gestibili
    Private _DataImmissioneGiuridica As Date = DataErrata
    ''' <summary>
    ''' Day and Month of DataErrata are both 1 and its Year is 1900, so month fields start at 1 and
    ''' year fields at 1900. A date built before both of its parts are set falls in 1900.
    ''' </summary>
    Private _MeseCalcoloStipendio As Integer = DataErrata.Day
    Private _AnnoCalcoloStipendio As Integer = DataErrata.Year
    Private _MesePensione As Integer = DataErrata.Day
    Private _AnnoPensione As Integer = DataErrata.Year
    Private _FlagDataCessazioneFornita As Boolean = False 'se 0 la data cessazione la calcola il programma altrimenti la forniamo noi
    Private _MeseCessazioneFornito As Integer = DataErrata.Month
    Private _AnnoCessazioneFornito As Integer = DataErrata.Year
    Private _DataCessazioneFornito As Date = DataErrata
    Private _DataCessazioneCalcolata As Date = DataErrata
    ''' <summary>
    ''' Caches the last result of TrovaDataCessazioneLavoro. TrovaPercentualeMassimaRetributivo
    ''' reads this cached value, not the DataCessazioneLavoro property.
    ''' </summary>
    Private _DataCessazioneLavoro As Date = DataErrata
    Private _DataFineServizio As Date = DataErrata
    Private _DataPensione As Date = DataErrata
    Private _DataCalcoloStipendio As Date = DataErrata
    ''' <summary>
    ''' _TipoLavoro also selects which minimum-age chain applies to women in
    ''' EldazaTrovaDataPensioneVecchiaia.
    ''' </summary>
    Private _TipoLavoro As Integer = 1 'Privato=1(Default) Statale=2 Post 93=3
    Private _PercentualeMassimaRetributivo As Single
    Friend Domicilio As String
    Friend CodiceComuneNasc As String
    Friend CodiceComuneRes As String
    Friend CodiceFiscale As String
    Friend CodiceTipoCessazione As String
    Friend Nome As String = ""
    Friend Cognome As String = " "
    Friend DatoConiuge As Integer = 1
    'Privo=1(Default) A Carico=2 HaConiuge=3 Separato=4 Vedova=5 Reversibile=6
    Friend NumeroFamiliari As Integer = 0
    Friend NumeroFigliMag3 As Integer = 0
    Friend NumeroFigliMin3 As Integer = 0
    Friend NumeroAltriFam As Integer = 0
    ''' <summary>
    ''' Taken from the clock when the object is built; nothing in this class updates it afterwards.
    ''' </summary>
    Friend AnnoCalcolo As Integer = Date.Now.Year
    ''' <summary>
    ''' Ages start at ValoreErrato until EldazaTrovaEta succeeds.
    ''' </summary>
    Friend EtaAnniDataCessazione As Integer = ValoreErrato
    Friend EtaMesiDataCessazione As Integer = ValoreErrato
    Friend EtaGiorniDataCessazione As Integer = ValoreErrato
    Friend EtaGiorniTotaliDataCessazione As Integer = ValoreErrato
    Friend EtaGiorniTotaliDataPensione As Integer = ValoreErrato
    Friend EtaGiorniFineAnnoPensione As Integer = ValoreErrato
    Friend EtaGiorniTotaliFineAnnoPensione As Integer = ValoreErrato
    Friend MesiRuoloPensione As Integer = 0
    Friend AnniRuoloPensione As Integer = 0
    Friend GiorniRuoloPensione As Integer = 0
    ''' <summary>
    ''' Replaces the age and pension-date helpers with the shared CAV_Eta and CAV_DatePensionamento,
    ''' so values set here are visible to other code using those objects. It also hands the old-age
    ''' and early-pension requirement tables from DsArchivi to the pension-date helper. Sesso writes
    ''' to CAV_DatePensionamento directly, which reaches C_DatePensionamento only because of this
    ''' assignment.
    ''' </summary>
    Sub New()
        MyBase.New()
        C_Eta = CAV_Eta
        C_DatePensionamento = CAV_DatePensionamento
        C_DatePensionamento.C_RequisitiPensioneVecchiaia = DsArchivi.RequisitiPensioneVecchiaia
        C_DatePensionamento.C_RequisitiPensioneAnticipata = DsArchivi.RequisitiPensioneAnticipata
    End Sub
    Friend Property DataNascitaP(Optional EffettuaRicalcolo As Boolean = True) As String 'Di tipo String perchè può essere vuota e quidi risulterebbe in errore se fosse Date
        Get
            Return _DataNascitaP 'gli errori sulle date vengono gestiti nel DBnet che le trasforma in null markupcell("")
        End Get
        Set(value As String)
            _DataNascitaP = value
            _DataNascita = DataErrata
            ' On failure Date.TryParse sets the output to Date.MinValue, which is below
            ' DataErrata. The range check on the next line therefore turns an unreadable string
            ' into DataErrata, and it rejects future dates the same way.
            Date.TryParse(_DataNascitaP, _DataNascita) 'gli errori sulle date vengono gestiti the le trasforma in Data errata=1/1/1900
            If _DataNascita < DataErrata Or _DataNascita > Date.Today Then _DataNascita = DataErrata
            C_Eta.DataNascita(EffettuaRicalcolo) = _DataNascita
            C_Pensione_CalcoliDatiUtili.DataCompimento65Anni = C_Eta.Data65Anni
        End Set
    End Property
    Friend  Property Sesso() As String  'Di tipo String perchè può essere vuota e quidi risulterebbe in errore se fosse Date
        Get
            Return _Sesso
        End Get
        Set(value As String)
            _Sesso = value
            ' No check is made here. A value other than M or F is stored, and it later makes
            ' EldazaTrovaDataPensioneVecchiaia return False and TrovaMesiRichiestiPensione return
            ' 0.
            CAV_DatePensionamento.Sesso(True) = value
        End Set
    End Property
   
    Friend  Property DataImmissioneEconomicaP() As String  'Di tipo String perchè può essere vuota e quidi risulterebbe in errore se fosse Date
        Get
            Return _DataImmissioneEconomicaP 'gli errori sulle date vengono gestiti nel DBnet che le trasforma in null
        End Get
        Set(value As String)
            Try
                _DataImmissioneEconomicaP = value
                _DataImmissioneEconomica = DataErrata
                ' Strings shorter than 10 characters are not parsed and leave the date at
                ' DataErrata. For example, 01/02/2000 is accepted, while 1/2/2000 (8 characters)
                ' is not.
                If Len(value) >= 10 Then
                    Date.TryParse(_DataImmissioneEconomicaP, _DataImmissioneEconomica) 'gli errori sulle date vengono gestiti the le trasforma in Data errata=1/1/1900
                    If _DataImmissioneEconomica < DataErrata Or _DataImmissioneEconomica > Date.Today Then _DataImmissioneEconomica = DataErrata
                End If
            Catch ex As Exception
                _DataImmissioneEconomica = DataErrata
            End Try
            C_Carriera.DataImmissioneEconomica(True) = _DataImmissioneEconomica
            C_Pensione_CalcoliDatiUtili.DataInizioruolo(True) = _DataImmissioneEconomica  'dobbiamo effettuare i ricalcoli
            ' The message is set on failure but not cleared on success, so an earlier message
            ' survives until ControllaEsattezzaDateImmissione runs.
            If _DataImmissioneEconomica = DataErrata Then _DatoErrore = "La data Di Immissione economica sembra errata"
        End Set
    End Property
    Friend  Property DataImmissioneGiuridicaP() As String 'Di tipo String perchè può essere vuota e quidi risulterebbe in errore se fosse Date
        Get
            Return _DataImmissioneGiuridicaP 'gli errori sulle date vengono gestiti nel DBnet che le trasforma in null
        End Get
        Set(value As String)
            _DataImmissioneGiuridicaP = value
            Try
                _DataImmissioneGiuridica = DataErrata
                If Len(value) >= 10 Then
                    Date.TryParse(_DataImmissioneGiuridicaP, _DataImmissioneGiuridica) 'gli errori sulle date vengono gestiti the le trasforma in Data errata=1/1/1900
                    If _DataImmissioneGiuridica < DataErrata Or _DataImmissioneGiuridica > Date.Today Then _DataImmissioneGiuridica = DataErrata
                End If
            Catch ex As Exception
                _DataImmissioneGiuridica = DataErrata
            End Try
            ' C_Carriera receives the legal date as a short date string in the current culture's
            ' format, while C_DateTFS_TFR receives the Date itself. An invalid input sends the
            ' 1900 sentinel to both.
            C_Carriera.DataImmissioneGiuridica(True) = _DataImmissioneGiuridica.ToShortDateString
            C_DateTFS_TFR.DataImmissioneInruoloGiuridica = _DataImmissioneGiuridica
            If _DataImmissioneGiuridica = DataErrata Then _DatoErrore = "La data Di Immissione Giuridica sembra errata"
        End Set
    End Property
    ''' <summary>
    ''' Checks run in a fixed order: both dates invalid, then legal only, then economic only, then
    ''' economic before legal. Example: legal 01/03/2000 with economic 01/02/2000 fails with the
    ''' ordering message, while equal dates pass. The success branch is the only code that empties
    ''' _DatoErrore.
    ''' </summary>
    Friend Function ControllaEsattezzaDateImmissione() As Boolean
        If _DataImmissioneEconomica = DataErrata And DataImmissioneGiuridica = DataErrata Then
            _DatoErrore = "Le date di immissione, guiridica ed sconomica, sono entrambe errate"
            Return False
        ElseIf _DataImmissioneGiuridica = DataErrata Then
            _DatoErrore = "La data di Immissione Giuridica sembra errata"
            Return False
        ElseIf _DataImmissioneEconomica = DataErrata Then
            _DatoErrore = "La data di Immissione economica sembra errata"
            Return False
        ElseIf _DataImmissioneEconomica < _DataImmissioneGiuridica Then
            _DatoErrore = "La data di Immissione economica è precedente alla data di immisione giuridica"
            Return False
        Else
            _DatoErrore = ""
            Return True
        End If
    End Function
    Friend  Property MesePensione(Optional EffettuaRicalcolo As Boolean = True) As String
        Get
            Return _MesePensione.ToString
        End Get
        Set(value As String)
            ' Convert.ToInt16 throws on empty or non-numeric text. DateSerial rolls a month past
            ' 12 into the following year, so month 13 of 2024 gives 01/01/2025. A pension on or
            ' before the economic hire date becomes DataErrata, and this check is not repeated
            ' when the hire date is set later.
            _MesePensione = Convert.ToInt16(value)
            _DataPensione = DateSerial(_AnnoPensione, _MesePensione, 1)
            If _DataPensione <= _DataImmissioneEconomica Then _DataPensione = DataErrata
            ' Order matters here. The calculated cessation must exist before
            ' TrovaDataCessazioneLavoro reads it, and _DataCessazioneLavoro must be cached before
            ' TrovaPercentualeMassimaRetributivo reads it. Passing False skips all of this and
            ' leaves the derived dates as they were.
            If EffettuaRicalcolo Then
                TrovaDataCessazioneCalcolata()
                _DataCessazioneLavoro = TrovaDataCessazioneLavoro()
                C_Pensione_CalcoliDatiUtili.DataFineRuolo(True) = _DataCessazioneLavoro
                C_Pensione_CalcoliDatiUtili.PercentualeMassimaRetributivo = TrovaPercentualeMassimaRetributivo()
                C_Pensione_CalcoliDatiUtili.DataPensione = _DataPensione
            End If
        End Set
    End Property
    Friend  Property AnnoPensione(Optional EffettuaRicalcolo As Boolean = True) As String
        Get
            Return _AnnoPensione.ToString
        End Get
        Set(value As String)
            ' Same steps as MesePensione. Either setter rebuilds the date from both stored parts,
            ' so setting the month with False and then the year with True gives one full
            ' recalculation.
            _AnnoPensione = Convert.ToInt16(value)
            _DataPensione = DateSerial(_AnnoPensione, _MesePensione, 1)
            If _DataPensione <= _DataImmissioneEconomica Then _DataPensione = DataErrata
            If EffettuaRicalcolo Then
                TrovaDataCessazioneCalcolata()
                _DataCessazioneLavoro = TrovaDataCessazioneLavoro()
                C_Pensione_CalcoliDatiUtili.DataFineRuolo(True) = _DataCessazioneLavoro
                C_Pensione_CalcoliDatiUtili.PercentualeMassimaRetributivo = TrovaPercentualeMassimaRetributivo()
                C_Pensione_CalcoliDatiUtili.DataPensione = _DataPensione
            End If
        End Set
    End Property
    Friend  Property MeseCalcoloStipendio() As String
        Get
            Return _MeseCalcoloStipendio.ToString
        End Get
        Set(value As String)
            _MeseCalcoloStipendio = Convert.ToInt16(value)
            ' Only the first day of the month is built here. No collaborator is updated and
            ' nothing is recalculated.
            _DataCalcoloStipendio = DateSerial(_AnnoCalcoloStipendio, _MeseCalcoloStipendio, 1)
        End Set
    End Property
    Friend  Property AnnoCalcoloStipendio() As String
        Get
            Return _AnnoCalcoloStipendio.ToString
        End Get
        Set(value As String)
            _AnnoCalcoloStipendio = Convert.ToInt16(value)
            _DataCalcoloStipendio = DateSerial(_AnnoCalcoloStipendio, _MeseCalcoloStipendio, 1)
        End Set
    End Property
    Friend  Property TipoLavoro(Optional EffettuaRicalcolo As Boolean = True) As String
        Get
            Return _TipoLavoro
        End Get
        Set(value As String)
            ' The String is converted to the Integer field, so non-numeric text throws. The getter
            ' hands the number back as text, and EldazaTrovaDataPensioneVecchiaia compares that
            ' text with 1, 2 and 3.
            _TipoLavoro = value
        End Set
    End Property
    Friend  Property FlagDataCessazioneFornita(Optional EffettuaRicalcolo As Boolean = True) As Boolean
        Get
            Return _FlagDataCessazioneFornita
        End Get
        Set(value As Boolean)
            _FlagDataCessazioneFornita = value
            ' Switching between a supplied and a calculated cessation re-runs the choice in
            ' TrovaDataCessazioneLavoro. With False, the cached _DataCessazioneLavoro keeps the
            ' previous choice until another setter recalculates.
            If EffettuaRicalcolo Then
                _DataCessazioneLavoro = TrovaDataCessazioneLavoro()
                C_Pensione_CalcoliDatiUtili.DataFineRuolo(True) = _DataCessazioneLavoro
            End If
        End Set
    End Property
    Friend  Property MeseCessazioneFornito(Optional EffettuaRicalcolo As Boolean = True) As String 'have to be called before the other properties
        Get
            Return _MeseCessazioneFornito.ToString
        End Get
        Set(value As String)
            _MeseCessazioneFornito = Convert.ToInt16(value)
            If EffettuaRicalcolo Then
                ' Builds the last day of the supplied month by stepping back one day from the
                ' first of the next month. Month 2 of 2024 gives 29/02/2024, and month 12 of 2023
                ' gives 31/12/2023 via 01/01/2024. With False, only the month is stored and
                ' _DataCessazioneFornito is not rebuilt.
                _DataCessazioneFornito = DateSerial(_AnnoCessazioneFornito, _MeseCessazioneFornito + 1, 1).AddDays(-1)
                _DataCessazioneLavoro = TrovaDataCessazioneLavoro() 'ci sarà la verifica sul Flag chiamato da lui
                C_Pensione_CalcoliDatiUtili.DataFineRuolo(True) = _DataCessazioneLavoro
            End If
        End Set
    End Property
    Friend  Property AnnoCessazioneFornito(Optional EffettuaRicalcolo As Boolean = True) As String
        Get
            Return _AnnoCessazioneFornito.ToString
        End Get
        Set(value As String)
            _AnnoCessazioneFornito = Convert.ToInt16(value)
            If EffettuaRicalcolo Then
                ' Uses whichever month is stored at this moment, so a year set before any month
                ' pairs with the starting month 1 and gives 31 January of that year.
                _DataCessazioneFornito = DateSerial(_AnnoCessazioneFornito, _MeseCessazioneFornito + 1, 1).AddDays(-1)
                _DataCessazioneLavoro = TrovaDataCessazioneLavoro() 'ci sarà la verifica sul Flag chiamato da lui
                C_Pensione_CalcoliDatiUtili.DataFineRuolo(True) = _DataCessazioneLavoro
            End If
        End Set
    End Property
    Public ReadOnly Property DataNascita() As Date
        Get
            Return _DataNascita
        End Get
    End Property
    Public ReadOnly Property DataImmissioneEconomica() As Date
        Get
            Return _DataImmissioneEconomica
        End Get
    End Property
    Friend ReadOnly Property DataPensione() As Date
        Get
            Return _DataPensione
        End Get
    End Property
    Friend ReadOnly Property DataCalcoloStipendio() As Date
        Get
            Return _DataCalcoloStipendio
        End Get
    End Property
    Public ReadOnly Property DataImmissioneGiuridica() As Date
        Get
            Return _DataImmissioneGiuridica
        End Get
    End Property
    ''' <summary>
    ''' Unlike the other read-only dates, this recomputes the choice on every read instead of
    ''' returning the cached _DataCessazioneLavoro. It therefore follows the flag and the supplied
    ''' date even when recalculation was skipped.
    ''' </summary>
    Friend ReadOnly Property DataCessazioneLavoro() As Date
        Get
            Return TrovaDataCessazioneLavoro()
        End Get
    End Property
    Friend ReadOnly Property DataCessazioneFornito() As Date
        Get
            Return _DataCessazioneFornito
        End Get
    End Property
    Friend ReadOnly Property DataCessazioneCalcolata() As Date
        Get
            Return _DataCessazioneCalcolata
        End Get
    End Property
    Friend ReadOnly Property DataPensioneVecchiaia() As Date
        Get
            Return C_DatePensionamento.DataPensioneVecchiaia
        End Get
    End Property
    Friend ReadOnly Property DataCompimento65Anni() As Date
        Get
            Return C_Eta.Data65Anni
        End Get
    End Property
    Friend ReadOnly Property DatoErrore() As String
        Get
            Return "Dati Anagrafe: " & _DatoErrore
        End Get
    End Property
    Friend ReadOnly Property D_DataImmissioneGiuridica() As Date
        Get
            Return _DataImmissioneGiuridica
        End Get
    End Property
    Friend ReadOnly Property CodiceTipoCalcoloPensione() As String
        Get
            Return C_Pensione_CalcoliDatiUtili.C_TabellaDatiUtili.CodiceTipoCalcoloPensione
        End Get
    End Property
    Public ReadOnly Property NomeTipoCalcoloPensione() As String
        Get
            ' The code comes from the table held by the useful-data calculator. M, C and T have
            ' their own names, and any other code, including an empty one, is reported as
            ' Retributivo.
            Select Case C_Pensione_CalcoliDatiUtili.C_TabellaDatiUtili.CodiceTipoCalcoloPensione
                Case "M"
                    Return "Misto"
                Case "C"
                    Return "Contributivo"
                Case "T"
                    Return "Tutto contributivo"
                Case Else
                    Return "Retributivo"
            End Select
        End Get
    End Property
    ''' <summary>
    ''' These age properties read CAV_Eta, not the Eta fields of this class, so they report whatever
    ''' the shared age object currently holds.
    ''' </summary>
    Public ReadOnly Property EtaAnnifineAnnoPensione() As Integer
        Get
            Return CAV_Eta.AnniFineAnno
        End Get
    End Property
    Public ReadOnly Property EtaMesifineAnnoPensione() As Integer
        Get
            Return CAV_Eta.MesiFineAnno
        End Get
    End Property
    Public ReadOnly Property EtaAnniDataPensione As Integer
        Get
            Return CAV_Eta.Anni
        End Get
    End Property
    Public ReadOnly Property EtaMesiDataPensione As Integer
        Get
            Return CAV_Eta.Mesi
        End Get
    End Property
    Public ReadOnly Property EtaGiorniDataPensione As Integer
        Get
            Return CAV_Eta.Giorni
        End Get
    End Property
    ''' <summary>
    ''' Work ends the day before the pension starts, so a pension on 01/07/2024 gives a cessation of
    ''' 30/06/2024. The else branch also forces _DataPensione itself back to DataErrata.
    ''' </summary>
    Private Sub TrovaDataCessazioneCalcolata()
        If _DataPensione > DataErrata Then 'prima dell'esistenza di questa fa fede la cessazione calcolata
            _DataCessazioneCalcolata = _DataPensione.AddDays(-1) 'la cessazione si verifica il giorno prima della pensione
        Else
            _DataPensione = DataErrata
            _DataCessazioneCalcolata = DataErrata
        End If
        ' A cessation on or before the economic hire date is rejected. If the pension date is not
        ' valid, the calculated cessation is cleared as well.
        If _DataCessazioneCalcolata <= _DataImmissioneEconomica Then
            _DatoErrore = "La data di fine servizio sembra errata"
            _DataCessazioneCalcolata = DataErrata
        End If
    End Sub
    ''' <summary>
    ''' With the flag off, the calculated cessation is returned, or DataErrata if it is not valid.
    ''' With the flag on, the supplied date is returned unless it is on or after a valid pension
    ''' date or before a valid legal hire date. Example: with a pension on 01/07/2024, a supplied
    ''' 30/06/2024 is returned, while 31/07/2024 gives DataErrata.
    ''' </summary>
    Friend Function TrovaDataCessazioneLavoro() As Date
        If Not FlagDataCessazioneFornita Then ' la data di comunicazione del ruolo non è fornita 
            If _DataCessazioneCalcolata > DataErrata Then
                Return _DataCessazioneCalcolata
            Else
                Return DataErrata
            End If
        Else
            ' A supplied date never built stays at DataErrata and passes this test. It is then
            ' either rejected by the legal-date check or returned as DataErrata anyway.
            If _DataCessazioneFornito < DataErrata Then Return DataErrata  'qui sono d'accordo. Prima solo il messaggio 
            'Non è possibile uscire senza data cessazione fornita
            If _DataPensione > DataErrata And _DataCessazioneFornito >= _DataPensione Then Return DataErrata
            If _DataImmissioneGiuridica > DataErrata And _DataCessazioneFornito < DataImmissioneGiuridica Then '1 19/11/2014
                Return DataErrata
            Else
                Return _DataCessazioneFornito  '0 questo è corretto torniamo sempre la data fornita. è un errore
            End If
        End If
    End Function

    ''' <summary>
    ''' Must run after _DataCessazioneLavoro has been cached. A cessation up to 31/12/2011,
    ''' including DataErrata, gives a flat 80. After that, each required month above 480 adds one
    ''' sixth of a point.
    ''' </summary>
    Friend Function TrovaPercentualeMassimaRetributivo() As Single
        _PercentualeMassimaRetributivo = 0
        ' With a sex other than M or F the month count is 0. For a cessation after 2011 the result
        ' is then 80 - 480/6 = 0.
        Dim TotMesi As Integer = TrovaMesiRichiestiPensione(_DataCessazioneLavoro, _Sesso, "Q100") 'per adesso facciamo i conti col 100 e poi vediamo 19/11/2014
        Dim Fascia1 As Single = 80
        If _DataCessazioneLavoro > #12/31/2011# Then
            ' Worked example: a man ending work in 2024 needs 525 months, so Fascia2 = 525-480 =
            ' 45 and the result is 80 + 45/6 = 80 + 7.5 = 87.5.
            Dim Fascia2 As Integer = TotMesi - (12 * 40)
            Dim Percentuale As Single = 1 / 6 'al massimo permessoper cui l'ultimo inserito non viene calcolato
            ' Math.Round keeps two decimals: 485 required months gives 5/6 = 0.8333, stored as
            ' 0.83, so the result is 80.83.
            Fascia1 += Math.Round(Percentuale * Fascia2, 2)
        End If
        Return Fascia1
    End Function
    ''' <summary>
    ''' Returns the required months of contributions for a date and a sex, accepted in either case.
    ''' Any TipoRichiesta other than Q110 uses the second table. The tables agree up to 2018. From
    ''' 2019 to 2026 Q110 stays at 514 months for men and 502 for women, while the other table rises
    ''' every two years. Example: a man dated 15/03/2024 needs 525 months by default and 514 under
    ''' Q110. A sex other than M or F matches no case, so the function returns the default 0.
    ''' </summary>
    Friend Function TrovaMesiRichiestiPensione(ByRef DataPensione As Date, Sesso As String, Optional ByRef TipoRichiesta As String = "Q100") As Integer
        If TipoRichiesta = "Q110" Then

            Select Case UCase(Sesso)
                Case "M"
                    ' Case ranges compare whole Date values with midnight bounds, so a value
                    ' carrying a time on 31 December falls into the following range.
                    Select Case DataPensione
                        Case Is < #1/1/2012# : Return 40 * 12
                        Case #1/1/2012# To #12/31/2012# : Return (40 * 12) + 25
                        Case #1/1/2013# To #12/31/2013# : Return (40 * 12) + 29
                        Case #1/1/2014# To #12/31/2015# : Return (40 * 12) + 30
                        Case #1/1/2016# To #12/31/2018# : Return (40 * 12) + 34 'da 35 su leggie Monti elsa 3 mesi
                        Case #1/1/2019# To #12/31/2026# : Return (40 * 12) + 34
                        Case #1/1/2027# To #12/31/2028# : Return (40 * 12) + 51
                        Case #1/1/2029# To #12/31/2030# : Return (40 * 12) + 53
                        Case Is >= #1/1/2030# : Return (40 * 12) + 55
                    End Select
                Case "F"
                    Select Case DataPensione
                        Case Is < #1/1/2012# : Return 40 * 12
                        Case #1/1/2012# To #12/31/2012# : Return (40 * 12) + 13
                        Case #1/1/2013# To #12/31/2013# : Return (40 * 12) + 17
                        Case #1/1/2014# To #12/31/2015# : Return (40 * 12) + 18
                        Case #1/1/2016# To #12/31/2018# : Return (40 * 12) + 22
                        Case #1/1/2019# To #12/31/2026# : Return (40 * 12) + 22 'qui prima erano 28 mesi dopo un corretta lettura della legge
                        Case #1/1/2027# To #12/31/2028# : Return (40 * 12) + 39
                        Case #1/1/2029# To #12/31/2030# : Return (40 * 12) + 41
                        Case Is >= #1/1/2030# : Return (40 * 12) + 43
                    End Select
            End Select
        Else
            Select Case UCase(Sesso)
                Case "M"
                    Select Case DataPensione
                        Case Is < #1/1/2012# : Return (40 * 12)
                        Case #1/1/2012# To #12/31/2012# : Return (40 * 12) + 25
                        Case #1/1/2013# To #12/31/2013# : Return (40 * 12) + 29
                        Case #1/1/2014# To #12/31/2015# : Return (40 * 12) + 30
                        Case #1/1/2016# To #12/31/2018# : Return (40 * 12) + 34
                        Case #1/1/2019# To #12/31/2020# : Return (40 * 12) + 39
                        Case #1/1/2021# To #12/31/2022# : Return (40 * 12) + 42
                        Case #1/1/2023# To #12/31/2024# : Return (40 * 12) + 45
                        Case #1/1/2025# To #12/31/2026# : Return (40 * 12) + 48
                        Case #1/1/2027# To #12/31/2028# : Return (40 * 12) + 51
                        Case #1/1/2029# To #12/31/2030# : Return (40 * 12) + 53
                        Case Is >= #1/1/2030# : Return (40 * 12) + 55
                    End Select
                Case "F"
                    Select Case DataPensione
                        Case Is < #1/1/2012# : Return 40 * 12
                        Case #1/1/2012# To #12/31/2012# : Return (40 * 12) + 13
                        Case #1/1/2013# To #12/31/2013# : Return (40 * 12) + 17
                        Case #1/1/2014# To #12/31/2015# : Return (40 * 12) + 18
                        Case #1/1/2016# To #12/31/2018# : Return (40 * 12) + 22
                        Case #1/1/2019# To #12/31/2020# : Return (40 * 12) + 27
                        Case #1/1/2021# To #12/31/2022# : Return (40 * 12) + 30
                        Case #1/1/2023# To #12/31/2024# : Return (40 * 12) + 33
                        Case #1/1/2025# To #12/31/2026# : Return (40 * 12) + 36
                        Case #1/1/2027# To #12/31/2028# : Return (40 * 12) + 39
                        Case #1/1/2029# To #12/31/2030# : Return (40 * 12) + 41
                        Case Is >= #1/1/2030# : Return (40 * 12) + 43
                    End Select
            End Select
        End If

    End Function
    ''' <summary>
    ''' Each branch adds a minimum age in months to the birth date, taking the first age whose
    ''' result falls within that band's year-end limit, and hands the date back in Data. 780
    ''' months is 65 years and 720 is 60.
    ''' </summary>
    Friend Overridable Function EldazaTrovaDataPensioneVecchiaia(ByRef Data As Date) As Boolean 'è usata nel falcolo di convenienza
        ' Data is reset first, so every False return leaves DataErrata in it. A birth on or before
        ' 01/01/1930, which includes DataErrata, is rejected, and so is any sex other than M or F.
        Data = DataErrata
        Try
            If _DataNascita <= #1/1/1930# Then
                _DatoErrore = "La data di nascita sembra errata"
                Return False
            ElseIf UCase(_Sesso) <> "M" And UCase(_Sesso) <> "F" Then
                _DatoErrore = "Non è stato specificato il sesso"
                Return False
            End If
            ' Example: a man born 15/06/1958 reaches 780 months on 15/06/2023, after 2011. Each
            ' later band also lands past its limit until 813 months gives 15/03/2026, which is
            ' within 31/12/2026, so Data is 15/03/2026.
            If UCase(Sesso) = "M" Then
                If DateAdd("m", 780, _DataNascita) <= #12/31/2011# Then
                    Data = DateAdd("m", 780, _DataNascita)
                ElseIf DateAdd("m", 792, _DataNascita) <= #12/31/2012# Then
                    Data = DateAdd("m", 792, _DataNascita)
                ElseIf DateAdd("m", 795, _DataNascita) <= #12/31/2015# Then
                    Data = DateAdd("m", 795, _DataNascita)
                ElseIf DateAdd("m", 799, _DataNascita) <= #12/31/2018# Then
                    Data = DateAdd("m", 799, _DataNascita)
                ElseIf DateAdd("m", 804, _DataNascita) <= #12/31/2020# Then
                    Data = DateAdd("m", 804, _DataNascita)
                ElseIf DateAdd("m", 807, _DataNascita) <= #12/31/2022# Then
                    Data = DateAdd("m", 807, _DataNascita)
                ElseIf DateAdd("m", 810, _DataNascita) <= #12/31/2024# Then
                    Data = DateAdd("m", 810, _DataNascita)
                ElseIf DateAdd("m", 813, _DataNascita) <= #12/31/2026# Then
                    Data = DateAdd("m", 813, _DataNascita)
                ElseIf DateAdd("m", 816, _DataNascita) <= #12/31/2028# Then
                    Data = DateAdd("m", 816, _DataNascita) 'correzzione del 22/07/2016. Nella legge c'è scritto 816 e non 817 come c'era precedentemente
                ElseIf DateAdd("m", 817, _DataNascita) <= #12/31/2030# Then 'qui la correzzione. Dovrà essere 818
                    Data = DateAdd("m", 818, _DataNascita)
                Else
                    Data = DateAdd("m", 824, _DataNascita)
                End If
            ElseIf UCase(_Sesso) = "F" Then
                ' For women, the chain depends on TipoLavoro. With a value other than 1, 2 or 3 no
                ' branch runs, and the function returns True with Data still at DataErrata. In
                ' chain 1, a woman born 01/03/1950 reaches 720 months on 01/03/2010, within 2010,
                ' so Data is 01/03/2010. From 2012 the ages rise from 792 months.
                If TipoLavoro() = 1 Then
                    If DateAdd("m", 720, _DataNascita) <= #12/31/2010# Then
                        Data = DateAdd("m", 720, _DataNascita)
                    ElseIf DateAdd("m", 732, _DataNascita) <= #12/31/2011# Then
                        Data = DateAdd("m", 732, _DataNascita)
                    ElseIf DateAdd("m", 792, _DataNascita) <= #12/31/2012# Then
                        Data = DateAdd("m", 792, _DataNascita)
                    ElseIf DateAdd("m", 795, _DataNascita) <= #12/31/2015# Then
                        Data = DateAdd("m", 795, _DataNascita)
                    ElseIf DateAdd("m", 799, _DataNascita) <= #12/31/2018# Then
                        Data = DateAdd("m", 799, _DataNascita)
                    ElseIf DateAdd("m", 804, _DataNascita) <= #12/31/2020# Then
                        Data = DateAdd("m", 804, _DataNascita)
                    ElseIf DateAdd("m", 807, _DataNascita) <= #12/31/2022# Then
                        Data = DateAdd("m", 807, _DataNascita)
                    ElseIf DateAdd("m", 810, _DataNascita) <= #12/31/2024# Then
                        Data = DateAdd("m", 810, _DataNascita)
                    ElseIf DateAdd("m", 813, _DataNascita) <= #12/31/2026# Then
                        Data = DateAdd("m", 813, _DataNascita)
                    ElseIf DateAdd("m", 816, _DataNascita) <= #12/31/2028# Then
                        Data = DateAdd("m", 816, _DataNascita)
                    ElseIf DateAdd("m", 818, _DataNascita) <= #12/31/2030# Then
                        Data = DateAdd("m", 818, _DataNascita)
                    Else
                        Data = DateAdd("m", 824, _DataNascita)
                    End If
                ElseIf TipoLavoro() = 2 Then
                    ' Chain 2 keeps lower ages through 2015, stepping through 744, 747 and 765
                    ' months, before moving to the higher later bands.
                    If DateAdd("m", 720, _DataNascita) <= #12/31/2010# Then
                        Data = DateAdd("m", 720, _DataNascita)
                    ElseIf DateAdd("m", 732, _DataNascita) <= #12/31/2011# Then
                        Data = DateAdd("m", 732, _DataNascita)
                    ElseIf DateAdd("m", 744, _DataNascita) <= #12/31/2012# Then
                        Data = DateAdd("m", 744, _DataNascita)
                    ElseIf DateAdd("m", 747, _DataNascita) <= #12/31/2013# Then
                        Data = DateAdd("m", 747, _DataNascita)
                    ElseIf DateAdd("m", 765, _DataNascita) <= #12/31/2015# Then
                        Data = DateAdd("m", 765, _DataNascita)
                    ElseIf DateAdd("m", 811, _DataNascita) <= #12/31/2017# Then
                        Data = DateAdd("m", 799, _DataNascita)
                    ElseIf DateAdd("m", 799, _DataNascita) <= #12/31/2018# Then
                        Data = DateAdd("m", 799, _DataNascita)
                    ElseIf DateAdd("m", 804, _DataNascita) <= #12/31/2020# Then
                        Data = DateAdd("m", 804, _DataNascita)
                    ElseIf DateAdd("m", 807, _DataNascita) <= #12/31/2022# Then
                        Data = DateAdd("m", 807, _DataNascita)
                    ElseIf DateAdd("m", 810, _DataNascita) <= #12/31/2024# Then
                        Data = DateAdd("m", 810, _DataNascita)
                    ElseIf DateAdd("m", 813, _DataNascita) <= #12/31/2026# Then
                        Data = DateAdd("m", 813, _DataNascita)
                    ElseIf DateAdd("m", 816, _DataNascita) <= #12/31/2028# Then
                        Data = DateAdd("m", 816, _DataNascita)
                    ElseIf DateAdd("m", 818, _DataNascita) <= #12/31/2030# Then
                        Data = DateAdd("m", 818, _DataNascita)
                    Else
                        Data = DateAdd("m", 824, _DataNascita)
                    End If
                ElseIf TipoLavoro() = 3 Then
                    ' Chain 3 has its own steps from 2012 to 2017 and uses the same bands as chain
                    ' 2 from 2018.
                    If DateAdd("m", 720, _DataNascita) <= #12/31/2010# Then
                        Data = DateAdd("m", 720, _DataNascita)
                    ElseIf DateAdd("m", 732, _DataNascita) <= #12/31/2011# Then
                        Data = DateAdd("m", 732, _DataNascita)
                    ElseIf DateAdd("m", 762, _DataNascita) <= #12/31/2012# Then
                        Data = DateAdd("m", 762, _DataNascita)
                    ElseIf DateAdd("m", 765, _DataNascita) <= #12/31/2013# Then
                        Data = DateAdd("m", 753, _DataNascita)
                    ElseIf DateAdd("m", 777, _DataNascita) <= #12/31/2015# Then
                        Data = DateAdd("m", 777, _DataNascita)
                    ElseIf DateAdd("m", 793, _DataNascita) <= #12/31/2017# Then
                        Data = DateAdd("m", 793, _DataNascita)
                    ElseIf DateAdd("m", 799, _DataNascita) <= #12/31/2018# Then
                        Data = DateAdd("m", 799, _DataNascita)
                    ElseIf DateAdd("m", 804, _DataNascita) <= #12/31/2020# Then
                        Data = DateAdd("m", 804, _DataNascita)
                    ElseIf DateAdd("m", 807, _DataNascita) <= #12/31/2022# Then
                        Data = DateAdd("m", 807, _DataNascita)
                    ElseIf DateAdd("m", 810, _DataNascita) <= #12/31/2024# Then
                        Data = DateAdd("m", 810, _DataNascita)
                    ElseIf DateAdd("m", 813, _DataNascita) <= #12/31/2026# Then
                        Data = DateAdd("m", 813, _DataNascita)
                    ElseIf DateAdd("m", 816, _DataNascita) <= #12/31/2028# Then
                        Data = DateAdd("m", 816, _DataNascita)
                    ElseIf DateAdd("m", 818, _DataNascita) <= #12/31/2030# Then
                        Data = DateAdd("m", 818, _DataNascita)
                    Else
                        Data = DateAdd("m", 824, _DataNascita)
                    End If
                End If
            End If
            ' Reaching this line counts as success, whether or not a band assigned Data. Any
            ' exception raised by the date arithmetic is turned into a message and False.
            Return True
        Catch ex As Exception
            _DatoErrore = "Errore nel calcolo della data della pensione di vecchiaia"
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Returns True without computing anything when the cessation or the birth date is invalid, so
    ''' True does not mean the ages were set. Only with both valid does it delegate to
    ''' EldazaTrovaEta, which also needs a valid pension date. DataCessazioneLavoro is recomputed on
    ''' each read here.
    ''' </summary>
    Friend Overridable Function EldazaCalcolaEta() As Boolean
        If DataCessazioneLavoro > DataErrata Then
            If DataNascita > DataErrata Then
                Return EldazaTrovaEta(DataNascita, DataCessazioneLavoro, DataPensione)
            Else
                Return True
            End If
        End If
        Return True
    End Function
    ''' <summary>
    ''' The age fields are reset to ValoreErrato first, so values from an earlier call do not
    ''' survive a failed run. The checks run birth, then pension, then cessation, each with its own
    ''' message.
    ''' </summary>
    Friend  Function EldazaTrovaEta(ByVal DataNascita As Date, ByVal DataCessazione As Date, ByVal DataPensione As Date) As Boolean
        'con queste variabili locali teniamo sostanzialmente due variabili locali
        EtaAnniDataCessazione = ValoreErrato : EtaMesiDataCessazione = ValoreErrato : EtaGiorniDataCessazione = ValoreErrato
        EtaGiorniTotaliDataCessazione = ValoreErrato
        EtaGiorniTotaliDataPensione = ValoreErrato
        EtaGiorniFineAnnoPensione = ValoreErrato : EtaGiorniTotaliFineAnnoPensione = ValoreErrato
        If DataNascita = DataErrata Then
            _DatoErrore = "La data di nascita sembra errata - Impossibile calcolare l'età"
            Return False
        ElseIf DataPensione = DataErrata Then
            _DatoErrore = "La data successiva sembra errata - Impossibile calcolare l'età"
            Return False
        ElseIf DataCessazione = DataErrata Then
            'NON POSSO LAVORARE SENZA SAPERE QUANDO SMETTO DI LAVORARE
            'se non è pensionamento normale uso la data di cessazione del ruolo 
            '21/11/2014 non proseguo senza la data di cessazione
            _DatoErrore = "La data successiva è anteriore a qualla di nascita - Impossibile calcolare l'età"
            Return False
        Else
            Try
                ' AlFineAnno is 1 January of the next year, and one day earlier is 31 December of
                ' the pension year. For a pension on 01/07/2024, the age is measured to 30/06/2024
                ' in the first call and to 31/12/2024 in the second.
                Dim AlFineAnno As Date = DateSerial(DataPensione.Year + 1, 1, 1)
                VBGenerali.CalcDiffDate(DataNascita, DataPensione.AddDays(-1), EtaAnniDataPensione, EtaMesiDataPensione, EtaGiorniDataPensione, False)
                VBGenerali.CalcDiffDate(DataNascita, AlFineAnno.AddDays(-1), EtaAnnifineAnnoPensione, EtaMesifineAnnoPensione, EtaGiorniFineAnnoPensione, False)

                ' Totals count every month as 30 days and read the year, month and day parts
                ' through the CAV_Eta properties. For example, 65 years, 3 months and 10 days give
                ' (65*12+3)*30+10 = 23500.
                EtaGiorniTotaliDataPensione = (EtaAnniDataPensione * 12 + EtaMesiDataPensione) * 30 + EtaGiorniDataPensione
                EtaGiorniTotaliFineAnnoPensione = (EtaAnnifineAnnoPensione * 12 + EtaMesifineAnnoPensione) * 30 + EtaGiorniFineAnnoPensione
            Catch ex As Exception
                _DatoErrore = ex.ToString
                Return False
            End Try
            ' Kept in a separate Try, so a failure here still leaves the pension-date totals
            ' computed above. The full exception text is stored in _DatoErrore.
            Try 'errore40
                VBGenerali.CalcDiffDate(DataNascita, DataCessazione.AddDays(-1), EtaAnniDataCessazione, EtaMesiDataCessazione, EtaGiorniDataCessazione, False)
                EtaGiorniTotaliDataCessazione = (EtaAnniDataCessazione * 12 + EtaMesiDataCessazione) * 30 + EtaGiorniDataCessazione
            Catch ex As Exception
                _DatoErrore = ex.ToString
                Return False
            End Try
        End If
        Return True
    End Function
End Class
