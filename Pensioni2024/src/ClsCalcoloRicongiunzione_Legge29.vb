' Computes what a ricongiunzione costs from the gross salary on the application date, the
' applicant's age and a requested period of service. A caller sets the dates, salary, period
' counts, contributions already paid and number of instalments through the properties, then calls
' CalcolaRicongiunzione. That call runs Quota_A and leaves the results in Friend fields such as
' PercentualeRiserva, QuotaPensioneCorrispondente, TotaleContributiRiscatto and ImportoRata. Age
' comes from the shared Eta object, which the date setters keep supplied with the birth and
' application dates. Periods are counted in 360-day years and 30-day months, and invalid or
' uncomputed values are marked with DataErrata and ValoreErrato.
Imports System.Data.OleDb
Imports Pensioni_2024.VBGenerali

Public Class ClsCalcoloRicongiunzione_Legge29
    Friend Anagrafe As New ClsAnagrafe
    Friend Eta As New VbClassiPensione.ClsEta
    Friend PercentualiPensione As New Vb_Classi_Pensione.ClsPercentualiPensione
    Dim C_Importi As New VbClassi.ClsImportiEmolumenti

    Private Perc92 As Single = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine92Perc
    Friend TabellaRiscatto As System.Data.DataTable

    ''' <summary>
    ''' Sentinels. A date at or before DataErrata, or an amount equal to ValoreErrato, means the
    ''' value is unset, invalid or was not computed. Many output fields below start at ValoreErrato,
    ''' so a caller can tell which ones a run actually filled.
    ''' </summary>
    Public DataErrata As Date = #1/1/1900#
    Public ValoreErrato As Integer = -2300

    Friend CalcoloEffettuato As Boolean = False
    Friend DatoErrore As String = ""
    Private _CodiceLavoro, _CodiceTrasformazione As String
    Friend CodiceTipoTrasformazione As String = "RL29"
    
    Friend Etichetta As String

    Friend Property TipologiaCalcolo() As String
        Get
            Return _TipologiaCalcolo
        End Get
        Set(ByVal value As String)
            _TipologiaCalcolo = value
        End Set
    End Property

    Dim _DataPresentazioneDomandaP As String = DataErrata
    Dim _DataPresentazioneDomanda As Date = DataErrata

    ''' <summary>
    ''' Starts from Eta's own error date rather than DataErrata, because the DataNascita setter
    ''' hands this value straight to Eta.
    ''' </summary>
    Dim _DataNascita As Date = Eta.DataErrata
    Dim _DataImmissioneEconomica As Date = DataErrata
    Dim _DataImmissioneGiuridica As Date = DataErrata
    Dim _CodiceMansione As Integer = ValoreErrato
    Dim _AnniRiscattoRichiesti_Fine92 As Integer = 0
    Dim _MesiRiscattoRichiesti_Fine92 As Integer = 0
    Dim _GiorniRiscattoRichiesti_Fine92 As Integer = 0
    Dim _AnniRiscattoRichiesti_93_95 As Integer = 0
    Dim _MesiRiscattoRichiesti_93_95 As Integer = 0
    Dim _GiorniRiscattoRichiesti_93_95 As Integer = 0
    Dim _AnniRiscattoRichiesti_da96 As Integer = 0
    Dim _MesiRiscattoRichiesti_da96 As Integer = 0
    Dim _GiorniRiscattoRichiesti_da96 As Integer = 0
    Dim _AnniTotaliPosseduti As Integer = 0
    Dim _MesiTotaliPosseduti As Integer = 0
    Dim _GiorniTotaliPosseduti As Integer = 0
    Dim _StipLordoDataDomanda As Decimal
    Dim _ContributiVersati As Decimal
    Dim _DatoErrore As String = "Calcolo Riscatto Laurea: "

    Dim _TipologiaCalcolo As String = ""
    Dim _AliquotaContributiva As Single = ValoreErrato

    Friend EtaAnni, EtaMesi, EtaGiorni As Integer
    Friend EtaAnniArrotondati As Integer

    Friend AnniTotaliArrotondati, MesiTotaliArrotondati As Integer
    Friend AnniRichiestiArrotondati As Integer = ValoreErrato
    Friend MesiRichiestiArrotondati As Integer = ValoreErrato

    Friend AliquotaPensioneComplessiva As Single = ValoreErrato

    Friend CoeffRiservaMatematica As Single = ValoreErrato

    Friend TotaleMesi As Integer = ValoreErrato

    Friend StipTotaleLordoDataDomanda As Decimal = ValoreErrato
    Friend PercentualeRiserva As Single
    Friend PercentualePensione As Single

    Friend TotaleContributiRiscattoArrotondato As Decimal
    Friend ImportoRata As Decimal
    Friend TotaleContributiRiscatto As Decimal = ValoreErrato
    Friend QuotaPensioneCorrispondente As Decimal = ValoreErrato
    Friend ImportoTredicesima As Decimal = ValoreErrato
    Friend DataPresentazioneDomanda As Date = DataErrata
    Friend Quota_A_Fine92 As Decimal = ValoreErrato, Quota_B_93_95 As Decimal = ValoreErrato, Quota_C_Da95 As Decimal = ValoreErrato

    Dim Anni, Mesi, Giorni As Integer

    Dim _NumeroRate As Integer
    Public Property NumeroRate() As Integer
        Get
            Return _NumeroRate
        End Get
        Set(ByVal value As Integer)
            _NumeroRate = value
        End Set
    End Property

    Public Property StipLordoDataDomanda() As Decimal
        Get
            Return _StipLordoDataDomanda
        End Get
        Set(ByVal value As Decimal)
            ' If this Catch runs, the salary and the two amounts derived from it all go back to
            ' ValoreErrato together. A valid salary is only turned into a thirteenth month and a
            ' total inside Quota_A.
            Try
                _StipLordoDataDomanda = value
            Catch ex As Exception
                _StipLordoDataDomanda = ValoreErrato
                ImportoTredicesima = ValoreErrato
                StipTotaleLordoDataDomanda = ValoreErrato

            End Try

        End Set
    End Property


    Public Property DataPresentazioneDomandaP() As String
        Get
            Return _DataPresentazioneDomandaP
        End Get
        Set(ByVal value As String)
            ' The date is reset to Eta's error date first, so a string shorter than 10 characters,
            ' or one that fails to parse, leaves that error marker in place. A parsed date earlier
            ' than DataErrata or more than 20 years ahead is rejected the same way.
            Try
                _DataPresentazioneDomandaP = value
                DataPresentazioneDomanda = Eta.DataErrata

                If Len(value) >= 10 Then
                    Date.TryParse(_DataPresentazioneDomandaP, DataPresentazioneDomanda)

                    If DataPresentazioneDomanda < DataErrata Or
                        DataPresentazioneDomanda > Date.Today.AddYears(20) Then
                        ' il valore puo essere andato in overflow, metto una data errata
                        DataPresentazioneDomanda = Eta.DataErrata
                    End If
                End If


            Catch ex As Exception
                DataPresentazioneDomanda = Eta.DataErrata
            End Try

            If DataPresentazioneDomanda = Eta.DataErrata Then
                _DatoErrore = "La data Di Immissione economica sembra errata"
            End If

            ' Eta always gets the resulting date, including the error marker, so an age computed
            ' from an earlier application date does not survive a bad input.
            Eta.DataSuccessiva(True) = DataPresentazioneDomanda

        End Set
    End Property

    Friend Property ContributiVersati() As Decimal
        Get
            Return _ContributiVersati
        End Get
        Set(ByVal value As Decimal)
            _ContributiVersati = value
        End Set
    End Property

    Friend Property DataNascita() As Date
        Get
            Return _DataNascita
        End Get
        Set(ByVal value As Date)
            ' A date that fails ControllaData is stored as Eta's error date and still passed to
            ' Eta. The age calculation then sees the rejection instead of a stale birth date.
            Dim IsCorrectDate As Boolean = ControllaData(value)
            If IsCorrectDate = True Then
                _DataNascita = value
            Else
                _DataNascita = Eta.DataErrata
            End If

            Eta.DataNascita(True) = _DataNascita
        End Set
    End Property
    Friend Property DataImmissioneEconomica() As Date

        Get
            Return _DataImmissioneEconomica
        End Get
        Set(ByVal value As Date)
            Dim IsCorrectDate As Boolean = ControllaData(value)

            If IsCorrectDate = True Then
                _DataImmissioneEconomica = value

                ' Anni, Mesi and Giorni hold the gap between the legal and economic hire dates.
                ' Both setters recompute it, so it always matches the latest pair, even while the
                ' other date is still at DataErrata.
                CalcDiffDate(DataImmissioneGiuridica, _DataImmissioneEconomica, Anni, Mesi, Giorni, False)

            Else
                _DataImmissioneEconomica = DataErrata
            End If
        End Set
    End Property

    Friend Property DataImmissioneGiuridica() As Date

        Get
            Return _DataImmissioneGiuridica
        End Get
        Set(ByVal value As Date)
            Dim IsCorrectDate As Boolean = ControllaData(value)

            If IsCorrectDate = True Then
                _DataImmissioneGiuridica = value
                CalcDiffDate(DataImmissioneGiuridica, _DataImmissioneEconomica, Anni, Mesi, Giorni, False)
            Else

                ' A rejected legal hire date is stored as DataErrata, and Quota_A then stops at
                ' its check on _DataImmissioneGiuridica.
                _DataImmissioneGiuridica = DataErrata
            End If
        End Set
    End Property
    Friend WriteOnly Property CodiceMansione() As Integer

        Set(ByVal value As Integer)
            _CodiceMansione = value

        End Set
    End Property

#Region "Anni Mesi Giorni Riscatto Richiesti"
    Friend Property AnniRiscattoRichiesti_da96() As Integer
        Get
            Return _AnniRiscattoRichiesti_da96
        End Get
        Set(ByVal value As Integer)
            Try
                _AnniRiscattoRichiesti_da96 = value
            Catch ex As Exception
                _AnniRiscattoRichiesti_da96 = ValoreErrato
            End Try
        End Set
    End Property

    Friend Property MesiRiscattoRichiesti_da96() As Integer
        Get
            Return _MesiRiscattoRichiesti_da96
        End Get
        Set(ByVal value As Integer)
            Try
                _MesiRiscattoRichiesti_da96 = value
            Catch ex As Exception
                _MesiRiscattoRichiesti_da96 = ValoreErrato
            End Try
        End Set
    End Property

    Friend Property GiorniRiscattoRichiesti_da96() As Integer
        Get
            Return _GiorniRiscattoRichiesti_da96
        End Get
        Set(ByVal value As Integer)
            Try
                _GiorniRiscattoRichiesti_da96 = value
            Catch ex As Exception
                _GiorniRiscattoRichiesti_da96 = ValoreErrato
            End Try
        End Set
    End Property
    ''' <summary>
    ''' The Fine92 counts are the requested period that Quota_A rounds into AnniRichiestiArrotondati
    ''' and MesiRichiestiArrotondati and then prices. Years, months and days are added together as
    ''' 360, 30 and 1 days.
    ''' </summary>
    Friend Property AnniRiscattoRichiesti_Fine92() As Integer
        Get
            Return _AnniRiscattoRichiesti_Fine92
        End Get
        Set(ByVal value As Integer)
            Try
                _AnniRiscattoRichiesti_Fine92 = value
            Catch ex As Exception
                _AnniRiscattoRichiesti_Fine92 = ValoreErrato
            End Try
        End Set
    End Property

    Friend Property MesiRiscattoRichiesti_Fine92() As Integer
        Get
            Return _MesiRiscattoRichiesti_Fine92
        End Get
        Set(ByVal value As Integer)
            Try
                _MesiRiscattoRichiesti_Fine92 = value
            Catch ex As Exception
                _MesiRiscattoRichiesti_Fine92 = ValoreErrato
            End Try
        End Set
    End Property

    Friend Property GiorniRiscattoRichiesti_Fine92() As Integer
        Get
            Return _GiorniRiscattoRichiesti_Fine92
        End Get
        Set(ByVal value As Integer)
            Try
                _GiorniRiscattoRichiesti_Fine92 = value
            Catch ex As Exception
                _GiorniRiscattoRichiesti_Fine92 = ValoreErrato
            End Try
        End Set
    End Property
    Friend Property AnniRiscattoRichiesti_93_95() As Integer
        Get
            Return _AnniRiscattoRichiesti_93_95
        End Get
        Set(ByVal value As Integer)
            Try
                _AnniRiscattoRichiesti_93_95 = value
            Catch ex As Exception
                _AnniRiscattoRichiesti_93_95 = ValoreErrato
            End Try
        End Set
    End Property

    Friend Property MesiRiscattoRichiesti_93_95() As Integer
        Get
            Return _MesiRiscattoRichiesti_93_95
        End Get
        Set(ByVal value As Integer)
            Try
                _MesiRiscattoRichiesti_93_95 = value
            Catch ex As Exception
                _MesiRiscattoRichiesti_93_95 = ValoreErrato
            End Try

        End Set
    End Property

    ''' <summary>
    ''' Despite its name, this property reads and writes the days count of the 93_95 period.
    ''' </summary>
    Friend Property GiorniRiscattoRichiesti() As Integer
        Get
            Return _GiorniRiscattoRichiesti_93_95
        End Get
        Set(ByVal value As Integer)
            Try
                _GiorniRiscattoRichiesti_93_95 = value
            Catch ex As Exception
                _GiorniRiscattoRichiesti_93_95 = ValoreErrato
            End Try

        End Set
    End Property

    Friend Property AnniTotaliPosseduti() As Integer
        Get
            Return _AnniTotaliPosseduti
        End Get
        Set(ByVal value As Integer)
            Try
                _AnniTotaliPosseduti = value
            Catch ex As Exception
                _AnniTotaliPosseduti = ValoreErrato
            End Try

            ' Each of the three total setters refreshes AnniTotaliArrotondati at once. Quota_A
            ' later rounds these totals again with ArrotondaPeriodi, which also fills the months.
            ArrotondaAnniTotali()
        End Set
    End Property

    Friend Property MesiTotaliPosseduti() As Integer
        Get
            Return _MesiTotaliPosseduti
        End Get
        Set(ByVal value As Integer)
            Try
                _MesiTotaliPosseduti = value
            Catch ex As Exception
                _MesiTotaliPosseduti = ValoreErrato
            End Try


            ArrotondaAnniTotali()
        End Set
    End Property

    Friend Property GiorniTotaliPosseduti() As Integer
        Get
            Return _GiorniTotaliPosseduti
        End Get
        Set(ByVal value As Integer)
            Try
                _GiorniTotaliPosseduti = value
            Catch ex As Exception
                _GiorniTotaliPosseduti = ValoreErrato
            End Try


            ArrotondaAnniTotali()
        End Set
    End Property
#End Region


    ''' <summary>
    ''' Entry point of the calculation. It returns True only when every input check passes and the
    ''' reserve percentage is found; the figures are read afterwards from the fields.
    ''' </summary>
    Friend Function CalcolaRicongiunzione() As Boolean
        Return Quota_A()
    End Function
    Private Function Quota_A() As Boolean
        Quota_A = False
        Quota_A_Fine92 = ValoreErrato

        ' Both dates are given to Eta again just before its Anni, Mesi, Giorni and
        ' CalcoloEffettuato are read below.
        Eta.DataNascita(True) = _DataNascita
        Eta.DataSuccessiva(True) = DataPresentazioneDomanda


        ' proviamo ad "arrotondare" il periodo
        ArrotondaPeriodi(_AnniRiscattoRichiesti_Fine92, _MesiRiscattoRichiesti_Fine92, _GiorniRiscattoRichiesti_Fine92, AnniRichiestiArrotondati, MesiRichiestiArrotondati)
        ArrotondaPeriodi(_AnniTotaliPosseduti, _MesiTotaliPosseduti, _GiorniTotaliPosseduti, AnniTotaliArrotondati, MesiTotaliArrotondati)

        If _StipLordoDataDomanda >= 0 Then
            ' One twelfth of the salary is added as the thirteenth month. For example, 24000 gives
            ' 2000.00, so StipTotaleLordoDataDomanda is 26000.00.
            ImportoTredicesima = _StipLordoDataDomanda / 12
            ImportoTredicesima = Math.Round(ImportoTredicesima, 2)

            StipTotaleLordoDataDomanda = _StipLordoDataDomanda + ImportoTredicesima
            StipTotaleLordoDataDomanda = Math.Round(StipTotaleLordoDataDomanda, 2)

        Else
            _StipLordoDataDomanda = ValoreErrato
            ImportoTredicesima = ValoreErrato
            StipTotaleLordoDataDomanda = ValoreErrato

            Quota_A = False
            Exit Function
        End If

        If DataPresentazioneDomanda <= DataErrata Then Exit Function

        If _DataImmissioneGiuridica <= DataErrata Then Exit Function

        If _StipLordoDataDomanda <= 0 Then Exit Function
        If Eta.CalcoloEffettuato = False Then Exit Function
        EtaAnni = Eta.Anni
        EtaMesi = Eta.Mesi
        EtaGiorni = Eta.Giorni
        EtaAnniArrotondati = EtaAnni
        ' Age is rounded to the nearer whole year on a 30-day month. 44 years 6 months 5 days
        ' gives 185 > 180, so the age becomes 45; with 6 months 0 days it stays 44.
        If EtaMesi * 30 + EtaGiorni > 180 Then
            EtaAnniArrotondati += 1
        End If

        Try

            ' With rows ordered by ascending DurataAssicurativa, Last picks the matching row with
            ' the greatest DurataAssicurativa for that rounded age.
            Dim Filtro As String = "Eta = '" & EtaAnniArrotondati & "'"
            Dim Ordine As String = "DurataAssicurativa ASC"

            Dim righe As DataRow() = DsRiscatto.Percentuali_Ricongiunzione.Select(Filtro, Ordine)


            ' If no row matches, Last throws. The message is shown and the calculation stops,
            ' returning False.
            PercentualeRiserva = righe.Last()("Percentuale")

        Catch ex As Exception
            EtiMsg("Impossibile trovare Percentuali riscatto", 12, MdiFrmBase)
            Quota_A = False
            Exit Function
        End Try

        ' PercentualiPensione receives the total service rounded by ArrotondaPeriodi above, with
        ' months filled, not the years-only rounding that the setters produce.
        PercentualiPensione.AnniDataCalcolo = AnniTotaliArrotondati
        PercentualiPensione.MesiDataCalcolo = MesiTotaliArrotondati
        ' The total of requested months is stored in the field.
        TotaleMesi = AnniRichiestiArrotondati * 12 + MesiRichiestiArrotondati
        ' The pension share is 2% for each requested year. For example, 5 years 2 months 20 days
        ' rounds to 5 years 3 months, giving 63 months and 10.5%; on a 26000 total that is a quota
        ' of 2730.
        PercentualePensione = TotaleMesi * 2 / 12

        QuotaPensioneCorrispondente = PercentualePensione * StipTotaleLordoDataDomanda / 100


        ' The reserve percentage multiplies the pension quota, and contributions already paid are
        ' then subtracted. For example, 15 × 2730 = 40950, and after 950 paid the figure is 40000;
        ' with 10 instalments the rate is 4000.00.
        TotaleContributiRiscatto = PercentualeRiserva * QuotaPensioneCorrispondente
        TotaleContributiRiscattoArrotondato = TotaleContributiRiscatto - ContributiVersati
        ' When the amount already paid exceeds the cost, the result is marked ValoreErrato and the
        ' instalment is 0. When NumeroRate is zero or negative, ImportoRata keeps whatever value
        ' it held before.
        If TotaleContributiRiscattoArrotondato < 0 Then
            TotaleContributiRiscattoArrotondato = ValoreErrato
            ImportoRata = 0
        Else
            If NumeroRate > 0 Then
                ImportoRata = TotaleContributiRiscattoArrotondato / NumeroRate
                ImportoRata = Math.Round(ImportoRata, 2)
            End If

        End If
        Quota_A = True

    End Function
    Private Function Quota_B() As Decimal
        Quota_B = 0
    End Function
    Private Function Quota_C() As Decimal
        Quota_C = 0
    End Function
    ''' <summary>
    ''' The date arrives as its string form. An unparseable string throws on conversion, and a
    ''' string without a third "/" piece throws on Data(2); in both cases the Catch returns False. A
    ''' year below 1000 is reported on the message bar as missing.
    ''' </summary>
    Private Function ControllaData(ByRef DataCorrente As String) As Boolean
        Dim DataLetta As Date

        Dim Giorno As Integer = 0
        Dim Mese As Integer = 0
        Dim Anno As Integer = 0

        Try
            DataLetta = DataCorrente

            ' controllo se e 'stato messo solo l'anno
            Dim Data As String() = Split(DataCorrente, "/")
            Dim Stranalizzata As String = Data(2).ToString
            Anno = CInt(Stranalizzata)
            If Anno < 1000 Then
                MsgBar("Anno Mancante", 0)
                Return False
            End If

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Converts a period to days with 360-day years and 30-day months, then rounds the leftover
    ''' days to the nearer month. For example, 1880 days gives 5 years and 80 days, which is 2
    ''' months plus 20 days, and 20 &gt; 15 rounds up to 3 months. Exactly 15 leftover days round
    ''' down.
    ''' </summary>
    Private Function ArrotondaPeriodi(ByVal _AnniRichiesti As Integer, ByVal _MesiRichiesti As Integer, ByVal _GiorniRichiesti As Integer, ByRef _AnniArrotondati As Integer,
                                      ByRef _MesiArrotondati As Integer) As Boolean
        Dim GiorniT As Integer = (_AnniRichiesti * 360) + (_MesiRichiesti * 30) + _GiorniRichiesti
        Dim AnniT As Integer = GiorniT \ 360
        GiorniT = GiorniT Mod 360
        Dim MesiT As Integer = GiorniT \ 30
        Dim MesiR As Integer = GiorniT Mod 30
        If MesiR > 15 Then MesiT += 1
        _AnniArrotondati = AnniT
        _MesiArrotondati = MesiT

        Return True

    End Function
    ''' <summary>
    ''' Rounds the totals to whole years only. For example, 10 years 6 months 1 day is 3781 days: 10
    ''' years with 181 days left, and 181 &gt; 180 makes 11. The months are set to ValoreErrato
    ''' because this rounding carries none.
    ''' </summary>
    Private Function ArrotondaAnniTotali() As Boolean
        Dim GiorniT As Integer = (_AnniTotaliPosseduti * 360) + (_MesiTotaliPosseduti * 30) + _GiorniTotaliPosseduti

        Dim AnniT As Integer = GiorniT \ 360
        Dim GiorniM = GiorniT Mod 360
        If GiorniM > 180 Then
            AnniT += 1
        End If
        AnniTotaliArrotondati = AnniT
        MesiTotaliArrotondati = ValoreErrato
        Return True
    End Function


End Class
