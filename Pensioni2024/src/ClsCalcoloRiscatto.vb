' Computes the contribution cost of redeeming a requested service period under one of two rules,
' and exposes the results as fields and read-only properties. Callers set the application date,
' birth date, hiring dates, monthly gross salary, requested and possessed periods and the number
' of instalments, then call CalcolaRiscatto with a rule key. Date setters forward values to the
' Eta helper, and the calculations later read the age it computes. Period setters feed rounding
' routines that use a 360-day year and 30-day months. Each calculation first resets its outputs to
' the ValoreErrato sentinel, re-rounds the periods and validates inputs, returning False at the
' first failed check so outputs not yet reached stay at the sentinel.
Imports Pensioni_2024.CalcoliClass

Public Class ClsCalcoloRiscatto
    Friend Const DataOttobre82 As Date = #10/02/1982#
    ''' <summary>
    ''' CalcolaRiscattoDomanda97StudioDopo96 rejects any application dated on or before this date.
    ''' </summary>
    Friend Const DataLuglio97 As Date = #07/01/1997#
    Friend Anagrafe As New ClsAnagrafe
    ''' <summary>
    ''' Declared before the date fields, so _DataNascita's initializer can read Eta.DataErrata:
    ''' field initializers run in declaration order.
    ''' </summary>
    Friend Eta As New VbClassiPensione.ClsEta
    Friend PercentualiPensione As New Vb_Classi_Pensione.ClsPercentualiPensione
    Private C_Importi As New VbClassi.ClsImportiEmolumenti
    Private Perc92 As Single = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine92Perc
    Friend TabellaRiscatto As DataTable
    ''' <summary>
    ''' Sentinel date; the calculations treat any date on or before it as not set.
    ''' </summary>
    Public DataErrata As Date = #01/01/1900#
    ''' <summary>
    ''' Sentinel stored in numeric fields meaning "invalid or not yet computed"; AzzeraValori writes
    ''' it into every output before a calculation.
    ''' </summary>
    Public ValoreErrato As Integer = -2300
    Friend CalcoloEffettuato As Boolean = False
    Friend DatoErrore As String = ""
    Private _CodiceLavoro As String
    Private _CodiceTrasformazione As String
    Friend CodiceTipoTrasformazione As String = "RCDE"
    Friend Etichetta As String
    Private _DataPresentazioneDomanda As Date = DataErrata
    Private _DataNascita As Date = Eta.DataErrata
    Private _DataImmissioneEconomica As Date = DataErrata
    Private _DataImmissioneGiuridica As Date = DataErrata
    Private _CodiceMansione As Integer = ValoreErrato
    Private _AnniRiscattoRichiesti As Integer = 0
    Private _MesiRiscattoRichiesti As Integer = 0
    Private _GiorniRiscattoRichiesti As Integer = 0
    Private _AnniTotaliPosseduti As Integer = 0
    Private _MesiTotaliPosseduti As Integer = 0
    Private _GiorniTotaliPosseduti As Integer = 0
    Private _PercentualeRiserva As Single = ValoreErrato
    Private _PercentualePensione As Single = ValoreErrato
    Private _StipLordoDataDomanda As Decimal
    Private _ImportoTredicesima As Decimal
    Private _StipTotaleLordoDataDomanda As Decimal
    Private _QuotaPensioneCorrispondente As Decimal
    Private _TotaleContributiRiscatto As Decimal
    Private _TotaleContributiRiscattoArrotondato As Decimal
    Private _DatoErrore As String = "Calcolo Riscatto Laurea: "
    Private _NumeroRate As Integer
    Private _TipologiaCalcolo As String = ""
    Private _AliquotaContributiva As Single = ValoreErrato
    Friend EtaAnni, EtaMesi, EtaGiorni As Integer
    Friend EtaAnniArrotondati As Integer
    Friend AnniTotaliArrotondati As Integer
    Friend MesiTotaliArrotondati As Integer
    Friend AnniRichiestiArrotondati As Integer = ValoreErrato
    Friend MesiRichiestiArrotondati As Integer = ValoreErrato
    Friend AliquotaPensioneComplessiva As Single = ValoreErrato
    Friend CoeffRiservaMatematica As Single = ValoreErrato
    Friend TotaleMesi As Integer = ValoreErrato
    Friend PercentualeRiserva As Single
    Friend PercentualePensione As Single
    Friend TotaleContributiRiscattoArrotondato As Decimal
    Friend ImportoRata As Decimal
    Private Anni As Integer
    Private Mesi As Integer
    Private Giorni As Integer
    Friend Property TipologiaCalcolo() As String
        Set(value As String)
            _TipologiaCalcolo = value
        End Set
        Get
            Return _TipologiaCalcolo
        End Get
    End Property
    Public Property NumeroRate() As Integer
        Set(value As Integer)
            _NumeroRate = value
        End Set
        Get
            Return _NumeroRate
        End Get
    End Property
    ''' <summary>
    ''' Only the monthly figure is stored here; the thirteenth-month share and the total are derived
    ''' inside each calculation method.
    ''' </summary>
    Public Property StipLordoDataDomanda() As Decimal
        Set(value As Decimal)
            Try
                _StipLordoDataDomanda = value
            Catch ex As Exception
                _StipLordoDataDomanda = ValoreErrato
                _ImportoTredicesima = ValoreErrato
                _StipTotaleLordoDataDomanda = ValoreErrato
            End Try
        End Set
        Get
            Return _StipLordoDataDomanda
        End Get
    End Property
    Public Property DataPresentazioneDomanda() As Date
        Set(value As Date)
            Try
                ' The Date value is converted to text and parsed back. If that fails, the Eta
                ' sentinel is stored, so the <= DataErrata checks in the calculations reject it.
                _DataPresentazioneDomanda = Date.Parse(value)
            Catch ex As Exception
                _DataPresentazioneDomanda = Eta.DataErrata
            End Try
            ' Passes the application date to Eta as the date at which age is measured; the
            ' calculations use Eta's result only when Eta.CalcoloEffettuato is True.
            Eta.DataSuccessiva = _DataPresentazioneDomanda
        End Set
        Get
            Return _DataPresentazioneDomanda
        End Get
    End Property
    Friend Property DataNascita() As Date
        Set(value As Date)
            ' The Date is passed to ControllaData as text; a year below 1000 or an unsplittable
            ' text yields False, and Eta then receives its own sentinel instead of the value.
            Dim Controllo As Boolean = ControllaData(value)
            If Controllo = True Then
                _DataNascita = value
            Else
                _DataNascita = Eta.DataErrata
            End If
            Eta.DataNascita = _DataNascita
        End Set
        Get
            Return _DataNascita
        End Get
    End Property
    Friend Property DataImmissioneEconomica() As Date
        Set(value As Date)
            Dim Controllo As Boolean = ControllaData(value)
            If Controllo = True Then
                _DataImmissioneEconomica = value
                ' Recomputes the gap between the legal and economic hiring dates into the private
                ' Anni/Mesi/Giorni fields. Both setters do this, so the last one set sees both
                ' current values; an unset partner is still DataErrata at that point.
                CalcDiffDate(DataImmissioneGiuridica, _DataImmissioneEconomica, Anni, Mesi, Giorni, False)
            Else
                _DataImmissioneEconomica = DataErrata
            End If
        End Set
        Get
            Return _DataImmissioneEconomica
        End Get
    End Property
    Friend Property DataImmissioneGiuridica() As Date
        Set(value As Date)
            Dim Controllo As Boolean = ControllaData(value)
            If Controllo = True Then
                _DataImmissioneGiuridica = value
                CalcDiffDate(DataImmissioneGiuridica, _DataImmissioneEconomica, Anni, Mesi, Giorni, False)
            Else
                _DataImmissioneGiuridica = DataErrata
            End If
        End Set
        Get
            Return _DataImmissioneGiuridica
        End Get
    End Property
    Friend WriteOnly Property CodiceMansione() As Integer
        Set(value As Integer)
            _CodiceMansione = value
        End Set
    End Property
    Friend Property AnniRiscattoRichiesti() As Integer
        Set(value As Integer)
            Try
                _AnniRiscattoRichiesti = value
            Catch ex As Exception
                _AnniRiscattoRichiesti = ValoreErrato
            End Try
        End Set
        Get
            Return _AnniRiscattoRichiesti
        End Get
    End Property
    Friend Property MesiRiscattoRichiesti() As Integer
        Set(value As Integer)
            Try
                _MesiRiscattoRichiesti = value
            Catch ex As Exception
                _MesiRiscattoRichiesti = ValoreErrato
            End Try
            ' Only the months setter refreshes the rounded requested period. The calculations
            ' re-round anyway, because AzzeraValori has just cleared it.
            ArrotondaAnniRichiesti()
        End Set
        Get
            Return _MesiRiscattoRichiesti
        End Get
    End Property
    Friend Property GiorniRiscattoRichiesti() As Integer
        Set(value As Integer)
            Try
                _GiorniRiscattoRichiesti = value
            Catch ex As Exception
                _GiorniRiscattoRichiesti = ValoreErrato
            End Try
        End Set
        Get
            Return _GiorniRiscattoRichiesti
        End Get
    End Property
    ''' <summary>
    ''' Text input; anything CInt cannot convert stores ValoreErrato, which then flows into the
    ''' rounded totals.
    ''' </summary>
    Friend WriteOnly Property TxAnniTotaliPosseduti() As String
        Set(value As String)
            Try
                _AnniTotaliPosseduti = CInt(value)
            Catch ex As Exception
                _AnniTotaliPosseduti = ValoreErrato
            End Try
            ArrotondaAnniTotali()
        End Set
    End Property
    Friend WriteOnly Property TxMesiTotaliPosseduti() As String
        Set(value As String)
            Try
                _MesiTotaliPosseduti = CInt(value)
            Catch ex As Exception
                _MesiTotaliPosseduti = ValoreErrato
            End Try
            ArrotondaAnniTotali()
        End Set
    End Property
    Friend WriteOnly Property TxGiorniTotaliPosseduti() As String
        Set(value As String)
            Try
                _GiorniTotaliPosseduti = CInt(value)
            Catch ex As Exception
                _GiorniTotaliPosseduti = ValoreErrato
            End Try
            ArrotondaAnniTotali()
        End Set
    End Property
    Friend ReadOnly Property StipTotaleLordoDataDomanda() As Decimal
        Get
            Return _StipTotaleLordoDataDomanda
        End Get
    End Property
    Friend ReadOnly Property ImportoTredicesima() As Decimal
        Get
            Return _ImportoTredicesima
        End Get
    End Property
    Friend ReadOnly Property AnniTotaliPosseduti() As Integer
        Get
            Return _AnniTotaliPosseduti
        End Get
    End Property
    Friend ReadOnly Property MesiTotaliPosseduti() As Integer
        Get
            Return _MesiTotaliPosseduti
        End Get
    End Property
    Friend ReadOnly Property GiorniTotaliPosseduti() As Integer
        Get
            Return _GiorniTotaliPosseduti
        End Get
    End Property
    Friend ReadOnly Property TotaleContributiRiscatto() As Decimal
        Get
            Return _TotaleContributiRiscatto
        End Get
    End Property
    Friend ReadOnly Property QuotaPensioneCorrispondente() As Single
        Get
            ' The stored Decimal is narrowed to Single, so very large or finely fractional amounts
            ' lose precision here.
            Return CSng(_QuotaPensioneCorrispondente)
        End Get
    End Property
    Friend ReadOnly Property AliquotaContributiva() As Single
        Get
            Return _AliquotaContributiva
        End Get
    End Property
    ''' <summary>
    ''' Checks that the date text has a third "/"-separated part that is a year of at least 1000.
    ''' Text with fewer parts raises inside the Try and returns False without any message.
    ''' </summary>
    Private Function ControllaData(ByRef DataCorrente As String) As Boolean
        Dim Anni As Integer
        Try
            Dim DateValue As Date = DataCorrente
            Dim VarAppo As String() = Split(DataCorrente, "/")
            Dim strAnno As String = VarAppo(2).ToString
            Anni = CInt(strAnno)
            If Anni < 1000 Then
                MsgBar("Anno Mancante", 0)
                Return False
            End If
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Dispatches on the rule key and returns that method's Boolean result; an unknown key returns
    ''' False without touching any output.
    ''' </summary>
    Friend Function CalcolaRiscatto(ByRef _TipoRiscatto As String)
        Select Case _TipoRiscatto
            Case "82_97"
                Return CalcolaRiscatto82()
            Case "Domanda97StudioDopo96"
                Return CalcolaRiscattoDomanda97StudioDopo96()
            Case Else
                Return False
        End Select
    End Function
    Friend Function CalcolaRiscatto82() As Boolean
        CalcolaRiscatto82 = False
        AzzeraValori()
        ArrotondaAnniRichiesti()
        ArrotondaAnniTotali()

        ' A zero salary passes here and gives a zero thirteenth and total, but is rejected by the
        ' <= 0 check below. Example: 2400 gives a thirteenth of 200 and a total of 2600.
        If _StipLordoDataDomanda >= 0 Then
            _ImportoTredicesima = Math.Round(_StipLordoDataDomanda / 12, 2)
            _StipTotaleLordoDataDomanda = Math.Round(_StipLordoDataDomanda + _ImportoTredicesima, 2)
        Else
            _StipLordoDataDomanda = ValoreErrato
            _ImportoTredicesima = ValoreErrato
            _StipTotaleLordoDataDomanda = ValoreErrato
            Return False
        End If
        If _DataPresentazioneDomanda <= DataErrata Then
            Return False
        End If

        If _DataImmissioneGiuridica <= DataErrata Then
            Return False
        End If

        If _StipLordoDataDomanda <= 0 Then
            Return False
        End If

        ' The age fields are read only after Eta reports a completed calculation; otherwise they
        ' would be stale or default.
        If Not Eta.CalcoloEffettuato Then
            Return False
        End If
        EtaAnni = Eta.Anni
        EtaMesi = Eta.Mesi
        EtaGiorni = Eta.Giorni
        EtaAnniArrotondati = EtaAnni
        ' Age is rounded to whole years, counting months as 30 days; a remainder over 180 days
        ' adds a year, e.g. 45y 6m 1d gives 181 days and so 46.
        If EtaMesi * 30 + EtaGiorni > 180 Then
            EtaAnniArrotondati += 1
        End If
        Try
            ' Looks up the reserve percentage by rounded age and rounded possessed years. With no
            ' matching row, RecordDataRow(0) throws, which lands in the Catch and returns False.
            Dim StringaSql As String = "Eta = " & EtaAnniArrotondati & "and AnniUtiliPensione = " & AnniTotaliArrotondati
            Dim RecordDataRow() As DataRow = DsRiscatto.Percentuali_Riscatto_Laurea.Select(StringaSql)
            _PercentualeRiserva = CSng(RecordDataRow(0).Item("Percentuale"))
        Catch ex As Exception
            Dim MessaggioErr As String = "Impossibile trovare Percneutali ricatto"
            EtiMsg(MessaggioErr, 12, MdiFrmBase)
            Return False
        End Try

        PercentualiPensione.AnniDataCalcolo = AnniTotaliArrotondati
        ' Receives ValoreErrato, because ArrotondaAnniTotali always sets MesiTotaliArrotondati to
        ' that sentinel.
        PercentualiPensione.MesiDataCalcolo = MesiTotaliArrotondati
        Dim TotMesiRich As Integer
        TotMesiRich = (AnniRichiestiArrotondati * 12 + MesiRichiestiArrotondati)
        ' Two percent per requested year, counted in months: 4y 6m is 54 months, giving 9.
        _PercentualePensione = CSng(TotMesiRich * 2 / 12)
        ' Continuing the example, 9% of a total of 2600 gives a pension quota of 234, which the
        ' table's reserve percentage then multiplies.
        _QuotaPensioneCorrispondente = CDec(_PercentualePensione * _StipTotaleLordoDataDomanda / 100) 'Quota Corrisp 
        _TotaleContributiRiscatto = CDec(_PercentualeRiserva * _QuotaPensioneCorrispondente) 'Contributi da Versare
        ' Receives the unrounded total; only the instalment below is rounded to cents.
        TotaleContributiRiscattoArrotondato = _TotaleContributiRiscatto
        PercentualePensione = _PercentualePensione
        PercentualeRiserva = _PercentualeRiserva
        ' With zero or negative instalments, ImportoRata keeps the ValoreErrato set by
        ' AzzeraValori.
        If _NumeroRate > 0 Then
            ImportoRata = Math.Round(TotaleContributiRiscatto / _NumeroRate, 2)
        End If
        Return True
    End Function
    Friend Function CalcolaRiscattoDomanda97StudioDopo96() As Boolean
        CalcolaRiscattoDomanda97StudioDopo96 = False
        AzzeraValori()
        ArrotondaAnniRichiesti()
        ' Unlike the other rule, a zero salary is rejected right here, before the thirteenth is
        ' computed.
        If _StipLordoDataDomanda > 0 Then
            _ImportoTredicesima = Math.Round(_StipLordoDataDomanda / 12, 2)
            _StipTotaleLordoDataDomanda = Math.Round(_StipLordoDataDomanda + _ImportoTredicesima, 2)
        Else
            _StipLordoDataDomanda = ValoreErrato
            _ImportoTredicesima = ValoreErrato
            _StipTotaleLordoDataDomanda = ValoreErrato
            Return False
        End If
        If _DataPresentazioneDomanda <= DataErrata Then
            Return False
        End If

        If _DataImmissioneGiuridica <= DataErrata Then
            Return False
        End If

        If _StipLordoDataDomanda <= 0 Then
            Return False
        End If

        If Not Eta.CalcoloEffettuato Then
            Return False
        End If
        If _DataPresentazioneDomanda <= DataLuglio97 Then
            Return False
        End If
        EtaAnni = Eta.Anni
        EtaMesi = Eta.Mesi
        EtaGiorni = Eta.Giorni
        EtaAnniArrotondati = EtaAnni
        If EtaMesi * 30 + EtaGiorni > 180 Then
            EtaAnniArrotondati += 1
        End If


        Dim TotMesiRich As Integer
        TotMesiRich = (AnniRichiestiArrotondati * 12 + MesiRichiestiArrotondati)
        _AliquotaContributiva = 33
        ' The quota is a flat 33% of the salary plus thirteenth: a total of 2600 gives 858.
        _QuotaPensioneCorrispondente = CDec(_AliquotaContributiva * _StipTotaleLordoDataDomanda / 100) 'Quota Corrisp 
        ' The quota is prorated by requested months: 54 months × 858 / 12 = 3861. This rule does
        ' not call ArrotondaAnniTotali, because possessed years play no part in it.
        _TotaleContributiRiscatto = TotMesiRich * _QuotaPensioneCorrispondente / 12 'Contributi da Versare
        TotaleMesi = TotMesiRich
        TotaleContributiRiscattoArrotondato = _TotaleContributiRiscatto
        If _NumeroRate > 0 Then
            ImportoRata = Math.Round(TotaleContributiRiscatto / _NumeroRate, 2)
        End If
        Return True
    End Function
    Private Function ArrotondaAnniRichiesti() As Boolean
        ' Converts the period to days on a 360/30 calendar; the variable holds days despite its
        ' name.
        Dim TotMesi As Integer = (_AnniRiscattoRichiesti * 360) + (_MesiRiscattoRichiesti * 30) + _GiorniRiscattoRichiesti
        Dim IntAnni As Integer = (TotMesi \ 360)
        Dim IntMesi As Integer = (TotMesi Mod 360)
        Dim AppMesi As Integer = (IntMesi \ 30)
        Dim AppGg As Integer = (IntMesi Mod 30)
        ' A remainder of more than 15 days rounds up to a whole month, e.g. 4y 5m 20d gives 4
        ' years 6 months. With 11m 16d the month count reaches 12 without carrying into years; the
        ' later ×12 total is still correct.
        If AppGg > 15 Then
            AppMesi += 1
        End If
        AnniRichiestiArrotondati = IntAnni
        MesiRichiestiArrotondati = AppMesi
        Return True
    End Function
    Private Function ArrotondaAnniTotali() As Boolean
        Dim TotMesi As Integer = (_AnniTotaliPosseduti * 360) + (_MesiTotaliPosseduti * 30) + _GiorniTotaliPosseduti
        Dim IntAnni As Integer = (TotMesi \ 360)
        Dim IntMesi As Integer = (TotMesi Mod 360)
        ' Possessed service is rounded to whole years only; a remainder over 180 days adds a year,
        ' e.g. 29y 6m 1d gives 30.
        If IntMesi > 180 Then
            IntAnni += 1
        End If
        AnniTotaliArrotondati = IntAnni
        MesiTotaliArrotondati = ValoreErrato
        Return True
    End Function
    Private Function TrovaStipendio() As Decimal
        Dim AnnoInizio As Integer = _DataPresentazioneDomanda.Year
        Dim Messe As Integer = _DataPresentazioneDomanda.Month
        Dim StringaSql As String
        Dim ImportoValore As Decimal
        ' Selects the salary-table rows for the application date's year and month; each Compute
        ' sums one column over those rows.
        StringaSql = "Anno = " & AnnoInizio & " and mese = " & Messe
        Dim Stipendio As Decimal = CDec(DsCalcoli.ImportiStipendiMensili.Compute("Sum(Stipendio)", StringaSql))
        Dim Contingenza As Decimal = CDec(DsCalcoli.ImportiStipendiMensili.Compute("Sum(Contingenza)", StringaSql))
        Dim Aggiuntivi As Decimal = CDec(DsCalcoli.ImportiStipendiMensili.Compute("Sum(Aggiuntivi)", StringaSql))
        Dim Maggiore As Decimal = CDec(DsCalcoli.ImportiStipendiMensili.Compute("Sum(Maggiore)", StringaSql))
        ' The returned amount is the sum of Stipendio, Maggiore and Contingenza.
        ImportoValore = Stipendio + Maggiore + Contingenza

        Return ImportoValore
    End Function
    ''' <summary>
    ''' Runs at the start of each calculation so a failed run never leaves results from an earlier
    ''' run. It also clears the rounded periods, so callers must re-round after it.
    ''' </summary>
    Private Sub AzzeraValori()
        _PercentualeRiserva = ValoreErrato
        _PercentualePensione = ValoreErrato
        _ImportoTredicesima = ValoreErrato
        _StipTotaleLordoDataDomanda = ValoreErrato
        _QuotaPensioneCorrispondente = ValoreErrato
        _TotaleContributiRiscatto = ValoreErrato
        _TotaleContributiRiscattoArrotondato = ValoreErrato
        ' Releases the amounts helper; nothing else in the class reads it after this.
        C_Importi = Nothing
        EtaAnni = ValoreErrato
        EtaMesi = ValoreErrato
        EtaGiorni = ValoreErrato
        EtaAnniArrotondati = ValoreErrato
        _TotaleContributiRiscatto = ValoreErrato
        ImportoRata = ValoreErrato
        AnniTotaliArrotondati = ValoreErrato
        MesiTotaliArrotondati = ValoreErrato
        AnniRichiestiArrotondati = ValoreErrato
        MesiRichiestiArrotondati = ValoreErrato
        AliquotaPensioneComplessiva = ValoreErrato
        CoeffRiservaMatematica = ValoreErrato
        PercentualeRiserva = ValoreErrato
        PercentualePensione = ValoreErrato
        TotaleContributiRiscattoArrotondato = ValoreErrato
        TotaleMesi = ValoreErrato
    End Sub
End Class
