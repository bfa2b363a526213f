''' <summary>
''' Computes a pension for the employee in DatiAnagrafe from the service and salary figures already
''' in DsCalcoli, and writes every result into DsPensione. CalcolaPensione drives the run. After
''' date and minimum-contribution checks it builds a retributive quota A from the last monthly
''' salary and a quota B from the revalued average salary given by ImpStipendioMedio. It adds a
''' contributive share from a montante built year by year by the ImpMontante functions, then applies
''' the PercRid reduction, orphan and reversibility adjustments, and taxes. PercRid,
''' ControllaPossibilitaPensione and CalcolaPensioneInabilitaTotale write labels into
''' DsPensione.Pensione.Rows(0), so they need the row CalcolaPensione adds after clearing
''' DsPensione.
''' </summary>
Module VBCalcoliPensione

    ''' <summary>
    ''' Funzione a capoeccia. Se la pensione è retributiva richima la funzione
    ''' pensione retributiva; se la pensione è contributiva chiama la funzione
    ''' PensioneContributiva;
    ''' </summary>
    ''' <remarks></remarks>
    Friend Function CalcolaPensione() As Boolean

        Dim TipoComunicazione As Integer
        Dim AliqComunicazione As Byte
        Dim AliqVolCont As Byte
        Dim DataFine95 As Date
        Dim DataIniziale As Date
        Dim StipendioFinaleQuotaA As Decimal
        Dim ImpPensPriv As Decimal
        Dim _StipendioMedio92 As Decimal
        Dim ImpQuotaA As Decimal
        Dim ImpQuotaB As Decimal
        Dim ImpPensQuotaB1 As Decimal
        Dim ImportoOrfani As Decimal
        Dim ImpDetrPartTime As Decimal
        Dim PercRidLeggi95 As Decimal
        Dim ImpPensPrivOrfani As Decimal
        Dim PercPartTime As Single
        Dim DeduzBase As Decimal
        Dim DeduzFam As Decimal
        Dim DetConiuge, DetFigli, DetAltre, DetLavDip As Decimal
        Dim PercRidIrpef As Single
        Dim ImpStipRet As Decimal
        Dim Stato As Integer

        ' Se esiste un calcolo precedente, lo cancella
        DsPensione.Clear()
        ' DsPensione has just been cleared, so a rejected date leaves no stale results behind. The
        ' career view is set back to its DataCorrente sort, as on the later exits.
        If DatiAnagrafe.DataPensione < #12/31/1992# Then
            MsgBox("ERRORE: La data di pensionamento sembra errata " & DatiAnagrafe.DataPensione.ToShortDateString, MsgBoxStyle.Critical, "Calcolo Pensione")
            DsCarriera.DatiCarriera.DefaultView.Sort = "DataCorrente"
            Return False
        End If
        ' The tutto contributivo option is restricted only for pension dates before 1 January
        ' 2022: there a non-female sex or an invalidity type (InM, InT) stops the calculation.
        ' These exits come before the career view is re-sorted, so nothing needs restoring.
        If DatiAnagrafe.OpzioneTuttoContributivo And DatiAnagrafe.DataPensione < DateSerial(2022, 1, 1) Then
            If DatiAnagrafe.Sesso <> "F" And DatiAnagrafe.OpzioneTuttoContributivo Then
                MsgBox("L'opzione tutto contributivo vale solo per le donne", MsgBoxStyle.Information, "Calcolo Pensione Tutto Contributivo")
                Return False
            End If
            If DatiAnagrafe.CodiceTipoPensione = "InM" Or DatiAnagrafe.CodiceTipoPensione = "InT" Then
                MsgBox("L'opzione tutto contributivo non vale per la pensione di Invalidità", MsgBoxStyle.Information, "Calcolo Pensione Tutto Contributivo")
                Return False
            End If
        End If

        ' Crea una riga vuota nella tabella DSPensione, dove inserirà i 
        ' risultati del calcolo
        Dim RigaRisultatiPensione As DataRow = DsPensione.Pensione.Rows.Add()

        ' DatiCalcolati must already hold its row of computed service figures. This read comes
        ' before On Error GoTo is set, so an empty table raises an exception to the caller instead
        ' of reaching gesterr.
        Dim RigaCalcoliPensione As DataRow = DsCalcoli.DatiCalcolati.Rows(0)
        Dim RigaAppoggio As DataRow = DsPensione.RiepilogoPensione.Rows.Add()

        ' From here on a runtime error jumps to gesterr. Error number 9 shows the error and leaves
        ' the function returning False. Any other error is shown and execution resumes at the
        ' statement after the failing one, so later values may be built on defaults.
        On Error GoTo gesterr
        Dim ContribMin As Integer
        Dim NewPercQuotaA, PercQuotaB As Single
        Dim FlagOpzioneTuttoContributivo As Boolean = DatiAnagrafe.OpzioneTuttoContributivo
        Dim Indice As Integer = 0

        ' Find searches on the view's sort key, so the view is sorted by CodiceMotivazione first.
        ' The career row with code 101 is preferred and code 1 is the fallback. The sort is put
        ' back to DataCorrente before most of the later exits.
        DsCarriera.DatiCarriera.DefaultView.Sort = "CodiceMotivazione"
        Dim IndiceEsplicito As Integer = DsCarriera.DatiCarriera.DefaultView.Find("101")
        If IndiceEsplicito < 0 Then
            IndiceEsplicito = DsCarriera.DatiCarriera.DefaultView.Find("1")
        End If

        ' When neither code is present, DataFine95 keeps the default Date value, which is earlier
        ' than any real date, so the comparisons made against it further down do not fire.
        If IndiceEsplicito >= 0 Then
            DataFine95 = DsCarriera.DatiCarriera.DefaultView(IndiceEsplicito).Item("DataCorrente")
        End If


        ' The pension and cessation dates used from here on come from the computed row, not from
        ' DatiAnagrafe, so the date is checked again; this exit reports on the status bar instead
        ' of a message box.
        Dim _DataPensione As Date = RigaCalcoliPensione.Item("DataPensione")
        Dim _DataCessazione As Date = RigaCalcoliPensione.Item("DataCessazione")

        If _DataPensione < #12/31/1992# Then
            MsgBar("ERRORE: La data di pensionamento sembra errata", 0)
            DsCarriera.DatiCarriera.DefaultView.Sort = "DataCorrente"
            Return False
        End If

        ' FlagContributivo12_13 is raised on each run that reaches this point and is tested at the
        ' contributive step, where it scales the contributive amount down; AggiornaFormatoStampa
        ' receives the cessation date.
        FlagContributivo12_13 = True
        AggiornaFormatoStampa(_DataCessazione)


        Dim Sesso As String = DatiAnagrafe.Sesso
        Dim TipoCalcoloPensione As String = RigaCalcoliPensione.Item("TipoCalcoloPensione")
        Dim TipoPensione As String = DatiAnagrafe.CodiceTipoPensione
        Dim PensTutContributiva As Boolean = DatiAnagrafe.OpzioneTuttoContributivo

        ' Scrive i dati di base nella riga dei risultati
        RigaRisultatiPensione.Item("CodiceDipende") = DatiAnagrafe.CodiceDipende
        RigaRisultatiPensione.Item("DataPensione") = _DataPensione
        RigaRisultatiPensione.Item("DataCessazione") = _DataCessazione
        RigaRisultatiPensione.Item("TipoPensione") = TipoPensione
        RigaRisultatiPensione.Item("OpzioneTuttoContributivo") = PensTutContributiva
        RigaRisultatiPensione.Item("Annipensione") = RigaCalcoliPensione.Item("AnniPensione")
        RigaRisultatiPensione.Item("MesiPensione") = RigaCalcoliPensione.Item("Mesipensione")
        RigaRisultatiPensione.Item("DataFineRetributivo") = RigaCalcoliPensione.Item("DataFineRetributivo")
        RigaRisultatiPensione.Item("DataInizioContributivo") = RigaCalcoliPensione.Item("DataInizioContributivo")
        RigaRisultatiPensione.Item("DataCalcolo") = DatiAnagrafe.DataCalcolo


        ' Ages come precomputed from DatiAnagrafe. AnnoEta and MesiEta, at the end of the pension
        ' year, feed the inability test and PercRid. EtaAnniPens and EtaMesiPens, at the pension
        ' date, feed the figurative inability months below.
        Dim AnnoEta As Integer = DatiAnagrafe.EtaAnnifineAnnoPensione
        Dim MesiEta As Integer = DatiAnagrafe.EtaMesifineAnnoPensione
        Dim EtaAnniPens As Integer = DatiAnagrafe.EtaAnniDataPensione
        Dim EtaMesiPens As Integer = DatiAnagrafe.EtaMesiDataPensione
        Dim DataNascita As Date = DatiAnagrafe.DataNascita

        Dim DataInizioContributivo As Date = RigaCalcoliPensione.Item("DataInizioContributivo")
        Dim DataFineRetributivo As Date = RigaCalcoliPensione.Item("DataFineRetributivo")
        Dim DataFigurativaInizioPreruolo As Date = RigaCalcoliPensione.Item("DataFigurativaInizioPreruolo")


        ' Controlla i contributi minimi
        If IndiceEsplicito >= 0 And DataFine95 < #12/31/1992# Then
            ContribMin = 15
        Else
            ContribMin = CAV_CalcoloPensione.AnzianitaMinimaPensione(_DataPensione)
        End If

        If TipoPensione = "InM" Then
            ' Per la pensione di inabilità il minimo è 15
            ContribMin = 15
        ElseIf TipoPensione = "Pr1" Or TipoPensione = "Pr2" Then
            ' Per le pensioni privilegiate non ha senso controllare se ci sono i contributi minimi
            ContribMin = 0
        ElseIf TipoPensione = "InT" Then
            ' Per le pensioni di inabilita il minimo è 5
            ContribMin = 5
        ElseIf DatiAnagrafe.NoMinimo Then
            ContribMin = 0
        End If

        ' Whole years counted to the end of the pension year are compared with the minimum: with
        ' ContribMin 15, 14 years fail and 15 pass. The failure text replaces TipoPensione in the
        ' result row and the FrmResoconti label turns red.
        If RigaCalcoliPensione.Item("AnniPensioneFineAnno") < ContribMin And AliqVolCont = 0 Then
            FrmResoconti.EtiTipoPensione.BackColor = Color.Red
            RigaRisultatiPensione.Item("TipoPensione") = "Anni utili alla pensione inferiori al minimo"
            DsCarriera.DatiCarriera.DefaultView.Sort = "DataCorrente"
            Return False
        End If


        Dim AnnoPensione As Integer = _DataPensione.Year
        Dim AnniPensione As Integer = RigaCalcoliPensione.Item("AnniPensione")
        Dim MesiPensione95 As Integer = RigaCalcoliPensione.Item("MesiPensione95")
        Dim AnniPensione95 As Integer = RigaCalcoliPensione.Item("AnniPensione95")
        Dim MesiPensione2011 As Integer = RigaCalcoliPensione.Item("MesiPensione2011")
        Dim AnniPensione2011 As Integer = RigaCalcoliPensione.Item("AnniPensione2011")


        ' MesiPensione92 is the total service in months from AnniPensione and Mesipensione, so 30
        ' years 4 months give 364. The Conf values are built the same way from the 92, 94, 95 and
        ' 2011 year and month columns, and feed the figurative montante and the privileged
        ' pensionable base.
        Dim MesiPensione92 As Integer = RigaCalcoliPensione.Item("AnniPensione") * 12 + RigaCalcoliPensione.Item("Mesipensione")
        Dim MesiPensione95Conf As Integer = RigaCalcoliPensione.Item("AnniPensione92") * 12 + RigaCalcoliPensione.Item("MesiPensione92")
        Dim MesiPensione2006Conf As Integer = RigaCalcoliPensione.Item("AnniPensione94") * 12 + RigaCalcoliPensione.Item("MesiPensione94")
        Dim MesiPensione2010Conf As Integer = RigaCalcoliPensione.Item("AnniPensione95") * 12 + RigaCalcoliPensione.Item("MesiPensione95")
        Dim MesiPensione2011Conf As Integer = RigaCalcoliPensione.Item("AnniPensione2011") * 12 + RigaCalcoliPensione.Item("MesiPensione2011")

        ' Controllo riduzione in inabilita totale
        Dim ImpStipContingenza As Decimal = 0
        Dim MontanteContributivoInabilita As Decimal = 0
        Dim MesiIniziali As Integer
        ' Total inability (InT) with a year-end age above 20 needs at least 5 years of service.
        ' CalcolaPensioneInabilitaTotale then checks the minimum again and writes its label only
        ' when the check fails.
        If TipoPensione = "InT" And AnnoEta > 20 Then
            If AnniPensione < 5 Then
                FrmResoconti.EtiTipoPensione.BackColor = Color.Red
                RigaRisultatiPensione.Item("TipoPensione") = "Anni utili alla pensione inferiori al minimo, è necessario avere almeno 5 Anni utili pensione"
                DsCarriera.DatiCarriera.DefaultView.Sort = "DataCorrente"
                Return False
            Else
                CalcolaPensioneInabilitaTotale(_DataPensione)
            End If
            Dim EtaMinimaUomo As Integer = 60
            Dim MesiUomo As Integer = EtaMinimaUomo * 12
            Dim EtaMinimaDonna As Integer = 40
            Dim MesiDonna As Integer = EtaMinimaDonna * 12
            Dim MesiPensionetotali As Integer = MesiPensione92

            ' The figurative months are those still missing to age 60: at 52 years 6 months, 720 -
            ' 630 = 90.
            MesiIniziali = MesiUomo - (EtaAnniPens * 12 + EtaMesiPens)

            ' Retributive pensions dated before the end of 2011 receive the missing months as
            ' extra service, capped at 480 months: 364 + 90 = 454 is kept, while 420 + 90 = 510
            ' becomes 480. No inability montante is added in this branch.
            If TipoCalcoloPensione = "R" And _DataPensione < #12/31/2011# Then

                MesiPensione92 = MesiPensione92 + MesiIniziali
                If MesiPensione92 > MesiDonna Then MesiPensione92 = MesiDonna

                MontanteContributivoInabilita = 0
            Else
                DataIniziale = Nothing
                ImpStipContingenza = 0
                If MesiIniziali < 0 Then MesiIniziali = 0
                Dim RetribuzioneMedia As Decimal = ImpStipendioMedio(_DataCessazione, "I", 60, DataIniziale, ImpStipContingenza, Indice)
                ' For cessations before the end of 2001, salary amounts are multiplied by the
                ' factor 1936.27; the same factor is applied to the other salary-derived amounts
                ' further down.
                If _DataCessazione < #12/31/2001# Then RetribuzioneMedia = RetribuzioneMedia * 1936.27

                Dim MontanteIniziale As Decimal = ImpMontanteContributivoFigurativoInabilita(_DataCessazione, RetribuzioneMedia)

                ' The montante is scaled by the missing time in years, on a 30-day month basis: 90
                ' months give 2700 / 360 = 7.5, so 10000 becomes 75000. This amount is later added
                ' to the contributive montante.
                Dim CoefMese As Double = (MesiIniziali * 30) / 360
                MontanteContributivoInabilita = MontanteIniziale * CoefMese
                RigaRisultatiPensione.Item("ImpMontanteContributivoInabilita") = MontanteContributivoInabilita

                ' The inputs and result of the figurative inability step are shown on
                ' FrmRiepilogoPensione for checking.
                FrmRiepilogoPensione.TxtEtaRiferimento.Text = EtaMinimaUomo.ToString
                FrmRiepilogoPensione.TxtEtaPensione.Text = EtaAnniPens.ToString & "/" & EtaMesiPens.ToString
                FrmRiepilogoPensione.TxtMesifigurativi.Text = MesiIniziali.ToString
                FrmRiepilogoPensione.TxtImpMedInabContributivo.Text = RetribuzioneMedia.ToString("N2")
                FrmRiepilogoPensione.TxtMontanteContributivoInabilita.Text = MontanteContributivoInabilita.ToString("N2")

            End If

        End If
        ' Qui copio in variabili locali alcuni campi che verranno poi cambiati dalla procedura
        ' ControllaPossibilitaPensione

        Dim FlagPartTime As Integer = 0
        ' ControllaPossibilitaPensione writes a descriptive label into TipoPensione of the result
        ' row. It returns True in every path, so it never stops the calculation.
        Dim CorrispondePensione As Boolean = ControllaPossibilitaPensione(_DataPensione, TipoPensione, Sesso)
        Dim PercentualeRiduzioneLeggi95 As Integer = 0


        If _DataPensione < DateSerial(2008, 12, 31) Then
            ' La percentuale di riduzione vale per le pensioni fino al 2008
            ' e si applica alla rata retributiva
            PercentualeRiduzioneLeggi95 = PercRid(MesiPensione92, AnnoEta, _DataPensione, FlagPartTime)
        Else
            ' Between the end of 2008 and the end of 2011 no reduction applies, and later dates go
            ' through PercRid again. FlagPartTime is 0, so PercRid uses its age-and-quota tests
            ' for dates from 2008 on and overwrites the TipoPensione label.
            If _DataPensione > DateSerial(2008, 12, 31) And _DataPensione < DateSerial(2011, 12, 31) Then
                PercentualeRiduzioneLeggi95 = 0
            ElseIf _DataPensione > DateSerial(2011, 12, 31) Then
                PercentualeRiduzioneLeggi95 = PercRid(MesiPensione92, AnnoEta, _DataPensione, FlagPartTime)
            End If
        End If


        ' AliqComunicazione selects the description written into TipoCalcolo near the end: 1 for
        ' R, 2 for M, 3 for C and 4 for T. R and M get 3 when TipoComunicazione is 2.
        Select Case UCase(TipoCalcoloPensione)
            ' In Caso di pensione retributiva
            ' prima pensione --> conf 2001
            ' seconda pensione --> conf 2002
            ' terza pensione --> conf 2008
            ' quarta pensione --> conf 2010 (ultimo dato sui calcoli delle pensioni retributive)
            ' Poi sono iniziati i calcoli con contributivo.
            Case "R"
                If TipoComunicazione = 2 Then
                    AliqComunicazione = 3
                Else
                    AliqComunicazione = 1
                End If
            Case "M"
                If TipoComunicazione = 2 Then
                    AliqComunicazione = 3
                Else
                    AliqComunicazione = 2
                End If
            Case "C"
                AliqComunicazione = 3
            Case "T"
                'In caso di conf 2011
                AliqComunicazione = 4
        End Select

        ' The tax calculator reads its tables from DsIrpef, so the dataset is attached before any
        ' of its methods is called.
        Dim CalcoloTasse As New GarmeTia.ClsCalcolo_Tasse

        CalcoloTasse.Ds_Irpef = DsIrpef

        Dim ImpPensRidotta As Decimal = 0
        Dim ImpQuotaC95 As Decimal = 0
        Dim ImpPensIIS As Decimal = 0

        ' Percentages come from the computed row: the 1992, 1995 and end-2011 retributive
        ' percentages, the final totals and differences, and the contributive rate PercContrib.
        ' DiffPercDataPens is the total final percentage less the 1992 one, for example 70 - 40 =
        ' 30.
        Dim PercRetrib92 As Single = RigaCalcoliPensione.Item("PercPensRet92")
        Dim PercRetrib95 As Single = RigaCalcoliPensione.Item("PercPensRet95")
        Dim PercRetribF2011 As Single = RigaCalcoliPensione.Item("PercPensRetFine2011")
        Dim PercFinoRetributivo As Single = RigaCalcoliPensione.Item("PercPensFineRetributivo")
        Dim PercTotRetrFinale As Single = RigaCalcoliPensione.Item("PercPensTotRetFin")
        Dim PercDiffFin92 As Single = RigaCalcoliPensione.Item("DiffPercPensFinRet_92")
        Dim DiffPercDataPens As Single = PercTotRetrFinale - PercRetrib92
        Dim DiffPercfin2011 As Single = RigaCalcoliPensione.Item("DiffPercPensTotRetFin_2011")
        Dim PercContrib As Single = RigaCalcoliPensione.Item("PercContrib")
        NewPercQuotaA = 0
        PercQuotaB = 0


        ' CALCOLO DELLA RATA RETRIBUTIVA

        If Not PensTutContributiva And (TipoCalcoloPensione = "R" Or TipoCalcoloPensione = "M") Then
            Dim mesidal92 As Integer = RigaCalcoliPensione.Item("mesida92")
            ' For R the overall retributive percentage depends on the pension date: the total
            ' final percentage before the end of 2011, the end-2011 percentage afterwards. For M
            ' it is the end-1995 percentage. Quota B takes the part above the 1992 percentage.
            Select Case TipoCalcoloPensione
                Case "R"
                    If Not PensTutContributiva Then
                        If _DataPensione < DateSerial(2011, 12, 31) Then
                            NewPercQuotaA = PercTotRetrFinale
                        Else
                            NewPercQuotaA = PercRetribF2011
                        End If
                    Else
                        NewPercQuotaA = PercRetrib95
                    End If
                    PercQuotaB = NewPercQuotaA - PercRetrib92
                Case "M"
                    ' nel caso di calcolo con il retributivo fine del 92
                    ' alla quota A viene presa la percentuale retributiva
                    ' fine 1995; alla quota B viene presa solamente la differenza
                    ' tra la percentuale retributiva fine 95 e la percentuale 
                    ' retributiva fine 92
                    NewPercQuotaA = PercRetrib95
            End Select
            PercQuotaB = NewPercQuotaA - PercRetrib92

            ' Calcolo quota A

            ImpQuotaA = ImpPensQuotaA(_DataCessazione, PercRetrib92, ImpStipRet)
            If _DataCessazione < #12/31/2001# Then
                ImpQuotaA = ImpQuotaA * 1936.27
                ImpStipRet = ImpStipRet * 1936.27
            End If
            ' Calcolo Quota B
            If TipoCalcoloPensione = "R" OrElse TipoCalcoloPensione = "M" Then

                If TipoCalcoloPensione = "R" And Not PensTutContributiva Then
                    If _DataPensione < DateSerial(2011, 12, 31) Then
                        NewPercQuotaA = PercTotRetrFinale
                    Else
                        NewPercQuotaA = PercRetribF2011
                    End If
                ElseIf TipoCalcoloPensione = "R" And PensTutContributiva Then
                    NewPercQuotaA = PercRetrib95
                ElseIf TipoCalcoloPensione = "M" Then
                    NewPercQuotaA = PercRetrib95
                End If
                ' Both percentages are limited to 80, and the 1992 one is kept non-negative. A
                ' total below the 1992 percentage would make quota B negative, so the calculation
                ' stops. Example: 35 and 85 become 35 and 80, leaving PercQuotaB = 45.
                If PercRetrib92 > 80 Then
                    PercRetrib92 = 80
                ElseIf PercRetrib92 < 0 Then
                    PercRetrib92 = 0
                End If
                If NewPercQuotaA > 80 Then
                    NewPercQuotaA = 80
                ElseIf NewPercQuotaA < PercRetrib92 Then
                    MsgBar("Impossibile calcolare la pensione: le percentuali retributivo sono errate ", 0)
                    Return False
                End If
                PercQuotaB = NewPercQuotaA - PercRetrib92

                ' Calcola lo stipendio medio
                _StipendioMedio92 = ImpStipendioMedio(_DataCessazione, TipoCalcoloPensione, mesidal92, DataIniziale, ImpStipContingenza, Indice)
                If _DataCessazione < #12/31/2001# Then _StipendioMedio92 = _StipendioMedio92 * 1936.27

                Dim _StringaMese As String
                _StringaMese = "Anno = " & _DataCessazione.Year & _
                " and mese =" & _DataCessazione.Month

                Dim riga As DataRow()

                ' The salary row for the cessation month supplies the final salary; without it
                ' neither quota can be valued, and the function returns False.
                riga = DsCalcoli.ImportiStipendiMensili.Select(_StringaMese)
                If riga.Length = 0 Then
                    Return False
                End If

                ' Monthly amounts are annualised: a Totale of 2500 with Contingenza 500 gives
                ' 30000 and 6000.
                Dim StipendioAnno As Decimal = riga(0).Item("Totale") * 12


                ImpStipContingenza = riga(0).Item("Contingenza") * 12
                If _DataCessazione < #12/31/2001# Then
                    StipendioAnno = StipendioAnno * 1936.27
                    ImpStipContingenza = ImpStipContingenza * 1936.27
                End If

                ' For retributive periods ending after 2001, an annual contingenza above 1000000
                ' is treated as still carrying the 1936.27 factor and is divided back.
                If DataFineRetributivo > #12/31/2001# And ImpStipContingenza > 1000000 Then
                    ImpStipContingenza = ImpStipContingenza / 1936.27
                End If
                If _DataPensione < #12/31/1995# Then
                    StipendioFinaleQuotaA = StipendioAnno - ImpStipContingenza
                Else
                    StipendioFinaleQuotaA = StipendioAnno - ImpStipContingenza
                End If

                ' Quota A gives 18% more to the non-contingenza part of the final salary: (30000 -
                ' 6000) × 1.18 + 6000 = 34320, and a 1992 percentage of 40 gives a quota of 13728.
                ' This replaces the value from ImpPensQuotaA.
                ImpQuotaA = Math.Round((StipendioFinaleQuotaA * 1.18 + ImpStipContingenza) * PercRetrib92 / 100, 2)

                ' Calcola l'importo della pensione per la quota B
                ImpQuotaB = Math.Round(_StipendioMedio92 * 1.0 * PercQuotaB / 100, 2)
                ' With an average of 28000 and PercQuotaB 45, quota B is 12600. When the
                ' retributive period ends after 1995, ImpPensQuotaB1 values the end-2011
                ' percentage difference; it competes with the contributive share when the total is
                ' built.
                If DataFineRetributivo > #12/31/1995# Then
                    Dim ImpPensQuotaBFine2011 As Decimal = Math.Round(_StipendioMedio92 * 1.0 * PercDiffFin92 / 100, 2)
                    Dim ImpPensQuotaBDatapens As Decimal = Math.Round(_StipendioMedio92 * 1.0 * DiffPercDataPens / 100, 2)
                    ImpPensQuotaB1 = Math.Round(_StipendioMedio92 * 1.0 * DiffPercfin2011 / 100, 2)
                End If

                ' Annual figures are stored here. ImpIIS, percIIS and PercStipTotale are written
                ' again after the tax step, and ImpIIS becomes a monthly amount there.
                RigaRisultatiPensione.Item("StipendioFinaleQuotaA") = StipendioFinaleQuotaA * 1.18 + ImpStipContingenza
                RigaRisultatiPensione.Item("PercentualeQuotaA") = PercRetrib92
                RigaRisultatiPensione.Item("ImpPensQuotaA") = ImpQuotaA
                RigaRisultatiPensione.Item("StipendioMedioQuotaB") = _StipendioMedio92
                RigaRisultatiPensione.Item("PercentualeQuotaB") = PercQuotaB
                RigaRisultatiPensione.Item("ImpPensQuotaB") = ImpQuotaB
                RigaRisultatiPensione.Item("ImpPensQuotaB1") = ImpPensQuotaB1
                RigaRisultatiPensione.Item("ImpIIS") = ImpStipContingenza
                RigaRisultatiPensione.Item("PercIIS") = NewPercQuotaA
                RigaRisultatiPensione.Item("PercentualeIIS") = NewPercQuotaA
                RigaRisultatiPensione.Item("PercStipTotale") = NewPercQuotaA
                RigaRisultatiPensione.Item("ImpPensIIS") = ImpStipContingenza * NewPercQuotaA
            End If                 ' Condizione di controllo su pensione retributiva
        End If                 ' Condizione di controllo su tipo pensione = R o M

        ' IMPORTO DELLA PENSIONE CONTRIBUTIVA O IMPORTO DEL MONTANTE SE CALCOLATO 
        ' CON FORMULA MISTA

        Dim ImpPensContributivo As Decimal = 0
        Dim ImpMontanteContributivoFigurativo As Decimal = 0

        Dim TipoCodiceContributo As Integer = 2

        ' With the tutto contributivo option, the pre-1996 career is turned into a figurative
        ' montante. A result that is not positive, including the -1 returned when salaries start
        ' too late, stops the calculation.
        If PensTutContributiva And TipoCalcoloPensione <> "C" Then
            Dim DataInizioOpzione As Date = DatiAnagrafe.DataInizioContributivo

            ImpMontanteContributivoFigurativo = ImpMontanteContributivoFigurativo95(TipoCodiceContributo, _
                        MesiPensione95Conf, MesiPensione2010Conf, _
                        DataInizioOpzione, DataFine95, Indice)
            If Not ImpMontanteContributivoFigurativo > 0 Then
                MsgBox("Data Inizio Stipendi troppo recente - Non è stato calcolato il montante figurativo", MsgBoxStyle.Exclamation, "Attenzione")
                Return False
            End If
            'Opzione Contributivo
        End If
        ' ImpMontanteContributivo empties DsPensione.MontanteContributivo and fills it with one
        ' row per year of the contributive period. The ruolo pass below appends its own rows to
        ' the same table without clearing it.
        Dim ImpMontageContributivoPregresso As Decimal = ImpMontanteContributivo(DataInizioContributivo, _DataCessazione, ImpMontanteContributivoFigurativo, Indice)

        ' The preruolo montante starts from 0. Its error value -1 is turned into 0, so it never
        ' lowers the total.
        Dim ImpMontagePreruolo As Decimal = ImpMontanteContributivoPreruolo(0)
        If ImpMontagePreruolo < 0 Then ImpMontagePreruolo = 0

        ' The figurative and preruolo montante form the opening balance that
        ' ImpMontanteContributivoRuolo revalues and adds to year by year. The start is moved
        ' forward to DataFine95 when the career row found above is later than the contributive
        ' start.
        Dim ImpMontanteTotale As Decimal = ImpMontanteContributivoFigurativo + ImpMontagePreruolo
        If DataInizioContributivo < DataFine95 Then DataInizioContributivo = DataFine95
        Dim MontanteContributivo As Decimal = ImpMontanteContributivoRuolo(DataInizioContributivo, _DataCessazione, ImpMontanteTotale, Indice)
        If _DataCessazione < #12/31/2001# Then
            MontanteContributivo = MontanteContributivo * 1936.27
            ImpQuotaC95 = ImpQuotaC95 * 1936.27
        End If
        ' The inability montante is added after the pre-2002 scaling, because it was built from an
        ' average that had already been scaled.
        MontanteContributivo = MontanteContributivo + MontanteContributivoInabilita

        ' imposto la rata contributiva
        ' il montante è riferito agli importi retributivi lordi
        ' quando calcola la pensione bisogna tornare al servizio effettivo
        ' e di conseguenza agli stipendi effettivi che non tengono conto
        ' del 18%
        Dim MesiEtaPensioneFornero As Integer = EtaMesiPens
        If EtaAnniPens < 57 And TipoPensione = "InM" Then
            AnnoEta = 57
            MesiEtaPensioneFornero = 0
        End If
        ' The annual contributive amount is PercContrib percent of the montante, computed through
        ' Single: 5.6% of 200000 gives 11200. With FlagContributivo12_13 set, it is multiplied by
        ' 0.9230769…, which is 12/13, giving 10338.46.
        ImpPensContributivo = CSng(PercContrib * MontanteContributivo / 100)
        If FlagContributivo12_13 Then
            ImpPensContributivo = ImpPensContributivo * 0.9230769230769231
        End If

        ' The gross annual total is quota A plus quota B plus one more share. For retributive
        ' periods ending after 2011, a positive ImpPensQuotaB1 lower than the contributive amount
        ' takes its place: with A 13728, B 12600, contributive 10338.46 and B1 8000, the total is
        ' 34328.
        Dim ImpPensTotal As Decimal = ImpQuotaA + ImpQuotaB
        If DataFineRetributivo > #12/31/2011# Then
            If ImpPensQuotaB1 > 0 And ImpPensContributivo > ImpPensQuotaB1 Then
                ImpPensTotal = ImpPensTotal + ImpPensQuotaB1
            Else
                ImpPensTotal = ImpPensTotal + ImpPensContributivo
            End If
        Else
            ImpPensTotal = ImpPensTotal + ImpPensContributivo
        End If

        ' Calcolo pensione contributiva
        RigaRisultatiPensione.Item("PercentualeContributivo") = PercContrib

        RigaRisultatiPensione.Item("ImpMontanteContributivo") = MontanteContributivo
        RigaRisultatiPensione.Item("ImpPensContributivo") = ImpPensContributivo

        ' Stored per month, as one twelfth of the annual total.
        RigaRisultatiPensione.Item("ImpPensioneTotaleLorda") = ImpPensTotal / 12

        'Calcolo stipendio pensionabile
        Dim BaseQuotaA80 As Decimal
        Dim ImpPensIiQuotaA As Decimal
        Dim ImpPensTotal80Percento As Decimal

        ' For InT, Pr1 and Pr2 the pensionable base is a month-weighted blend: average salary plus
        ' contingenza for the MesiPensione95Conf months, final salary plus contingenza for the
        ' rest. With 28000, 24000, 6000, 240 and 360 months: (34000 × 240 + 30000 × 120) / 360 =
        ' 32666.67, whose 80% is 26133.33.
        If TipoPensione = "InT" Or TipoPensione = "Pr1" Or TipoPensione = "Pr2" Then

            ImpPensIiQuotaA = ((_StipendioMedio92 + ImpStipContingenza) * MesiPensione95Conf + (StipendioFinaleQuotaA + ImpStipContingenza) * (MesiPensione92 - MesiPensione95Conf)) / MesiPensione92

            BaseQuotaA80 = ImpPensIiQuotaA * 80 / 100
            Dim p80 As Single
            ' Pr2 takes its percentage from ImpPercentualePrivilegiata, according to service
            ' months; the other two types use 80.
            If TipoPensione = "Pr2" Then
                ' permette di ricavare la percentuale giusta
                p80 = VBLeggeArchivi.ImpPercentualePrivilegiata(0, MesiPensione92, Indice)
            Else
                ' se non è privilegiata utilizzo l'80%
                p80 = 80
            End If

            Dim ImpPensQuotaA80 As Decimal = (StipendioFinaleQuotaA + ImpStipContingenza) * p80 / 100
            ' Keeps the lower of the blended 80% base and the final salary at p80 percent.
            If BaseQuotaA80 > ImpPensQuotaA80 Then
                ImpPensTotal80Percento = ImpPensQuotaA80
            Else
                ImpPensTotal80Percento = BaseQuotaA80
            End If
        Else
            ImpPensIiQuotaA = 0
            BaseQuotaA80 = 0
            ImpPensTotal80Percento = 0
        End If

        ' Inserimento orfani di guerra per pensioni privilegiate e vecchiaia
        If TipoPensione <> "Pr1" And TipoPensione <> "Pr2" Then
            If TipoPensione = "InT" Then
                ImpPensPrivOrfani = ImpPensTotal
            Else
                PercRidLeggi95 = (ImpPensTotal * PercentualeRiduzioneLeggi95) / 100
                ImpPensPrivOrfani = ImpPensTotal - PercRidLeggi95
                If DatiAnagrafe.OrfanoGuerra Then
                    Dim PercenualeOrfani As Single = 7.5
                    ImportoOrfani = (PercenualeOrfani * (ImpPensTotal - ImpPensPriv)) / 100
                    RigaRisultatiPensione.Item("ImpBaseOrfani") = (ImpPensTotal - ImpPensPriv) / 12
                    RigaRisultatiPensione.Item("PercentualeOrfani") = PercenualeOrfani
                    RigaRisultatiPensione.Item("ImpAggiuntaOrfani") = ImportoOrfani / 12
                End If
                ' Considerazione aumento pensione orfani
                ImpPensPrivOrfani = ImpPensPrivOrfani + ImportoOrfani
            End If
        End If


        ' Alcune classi possono essere calcolate solo parzialmente. Ad esempio
        ' la classe seconda può determinare solo il 19%.

        If DatiAnagrafe.FlagPensioneReversibilita Then
            ImpPensPrivOrfani = ImpPensPrivOrfani * DatiAnagrafe.PercentualeReversibilita / 100
            RigaRisultatiPensione.Item("TipoDetrazioni") = "Reversibilità - " & DatiAnagrafe.BeneficiariReversibilita
        End If


        ' The annual taxable amount includes a thirteenth instalment: 22560 × 13 / 12 = 24440,
        ' stored per instalment as 24440 / 13 = 1880.
        Dim ImpTotAnno As Decimal = ImpPensPrivOrfani * 13 / 12
        RigaRisultatiPensione.Item("ImponibileIrpef") = ImpTotAnno / 13

        ' CALCOLO DELLE DETRAZIONI
        Select Case _DataPensione
            Case Is <= DateSerial(2003, 12, 31)
                ImpDetrazioni(_DataPensione, ImpTotAnno, DetConiuge, DetFigli, DetAltre, DetLavDip)
            Case DateSerial(2004, 1, 1) To DateSerial(2006, 12, 31)
                DeduzBase = CalcoloTasse.CalcoloNoTaxArea(ImpTotAnno, _DataPensione, 365, 1, Stato)
                DeduzFam = CalcoloTasse.CalcoloNoFamiliArea(ImpTotAnno, 0, _DataPensione, 365, 1, Indice)
            Case Is > DateSerial(2006, 12, 31)
                ImpDetrazioni2007(_DataPensione, ImpTotAnno, DetConiuge, DetFigli, DetAltre, DetLavDip, "Pensione")
        End Select

        ' The detrazioni act as monthly figures: they are compared with the monthly tax and
        ' multiplied by 12 when the net amount is built.
        Dim TotaleDetrazioni As Decimal = DetConiuge + DetFigli + DetAltre + DetLavDip

        ' Calcolo dell'irpef alla fonte

        Dim DataIrpef As Date = _DataPensione
        ' The deductions are non-zero only in the 2004 to 2006 band; elsewhere the tax base is the
        ' reduced annual pension.
        Dim ImpIrpef As Decimal = ImpPensPrivOrfani - DeduzBase - DeduzFam

        Dim ImpPensPosIrpef As Decimal = CalcoloTasse.CalcoloIrpef(ImpIrpef, PercRidIrpef, DataIrpef)

        ' The monthly tax never drops below the detrazioni. With 1200 of annual tax and 150 of
        ' monthly detrazioni, the tax is raised to 1800, so IrpefSuPens becomes 150 - 150 = 0.
        If ((ImpPensPosIrpef / 12) - TotaleDetrazioni) < 0 Then ImpPensPosIrpef = TotaleDetrazioni * 12

        Dim MeseIrpefRegionale As Integer = _DataPensione.Month
        Dim ImpIrpefRegionale As Decimal

        Dim CodReg As String
        ' Regional tax is spread over 11 instalments and charged only for pension months February
        ' to November; January and December give 0.
        Select Case MeseIrpefRegionale
            Case 2 To 11
                CodReg = CodiceRegione
                ImpIrpefRegionale = CalcoloTasse.CalcoloIrpefRegionale(CodReg, ImpIrpef, _DataPensione)
                ImpIrpefRegionale = ImpIrpefRegionale / 11
            Case Else
                ImpIrpefRegionale = 0
        End Select
        RigaRisultatiPensione.Item("IrpefRegionale") = ImpIrpefRegionale


        If PensTutContributiva Then
            RigaRisultatiPensione.Item("TipoCalcolo") = " Calcolo fatto con l'opzione TUTTO Contributivo "
        ElseIf TipoPensione = "Pr1" Or TipoPensione = "Pr2" Then
            RigaRisultatiPensione.Item("TipoCalcolo") = ""
        Else
            If TipoComunicazione = 1 Then
                RigaRisultatiPensione.Item("TipoCalcolo") = "Calcolo effettuato con il solo metodo retributivo -Imposto- " & _
                    "Anni utili alla pensione nel 95 = " & Trim(AnniPensione95)
            Else
                If AliqComunicazione = 1 Then
                    RigaRisultatiPensione.Item("TipoCalcolo") = "Calcolo effettuato con il solo metodo retributivo - " & _
                        "Anni utili alla pensione nel 95 = " & Trim(AnniPensione95)

                Else
                    If AliqComunicazione = 2 Then
                        RigaRisultatiPensione.Item("TipoCalcolo") = "Calcolo effettuato in modo contributivo e retributivo - " & _
                            "Anni utili alla pensione nel 95 =  " & Trim(AnniPensione95)
                    Else
                        If AliqComunicazione = 3 Then
                            RigaRisultatiPensione.Item("TipoCalcolo") = "Calcolo effettuato con il solo metodo contributivo - " & _
                                "Anni utili alla pensione nel 95 = " & Trim(AnniPensione95)
                        End If
                    End If
                End If
            End If
        End If
        '_________________________________________________________________________
        RigaRisultatiPensione.Item("ImpIIS") = ImpStipContingenza / 12
        RigaRisultatiPensione.Item("percIIS") = NewPercQuotaA
        RigaRisultatiPensione.Item("PercStipTotale") = NewPercQuotaA

        If BaseQuotaA80 > 0 Then
            RigaRisultatiPensione.Item("ImpBasePensionabile80") = BaseQuotaA80 / 12
        End If

        If PercPartTime > 0 Then
            RigaRisultatiPensione.Item("ImpBasePartTime") = ImpPensTotal / 12
            RigaRisultatiPensione.Item("PercPartTime") = PercPartTime * 100
            RigaRisultatiPensione.Item("ImpDetrazPartTime") = ImpDetrPartTime / 12
        End If


        ' Scrive i dati della riduzione nella pensione
        If PercentualeRiduzioneLeggi95 > 0 Then
            RigaRisultatiPensione.Item("ImpBaseLegge95") = (ImpPensTotal - ImpDetrPartTime) / 12
            RigaRisultatiPensione.Item("PercLegge95") = PercentualeRiduzioneLeggi95
            RigaRisultatiPensione.Item("ImpDetrazLegge95") = PercRidLeggi95 / 12
        End If

        RigaRisultatiPensione.Item("ImpPensioneTotaleRidotta") = ImpPensPrivOrfani / 12

        ' Pension dates from 31/12/2003 to 31/12/2006 store the deductions; other dates store the
        ' detrazioni.
        Select Case _DataPensione
            Case DateSerial(2003, 12, 31) To DateSerial(2006, 12, 31)
                RigaRisultatiPensione.Item("DeduzBase") = DeduzBase
                RigaRisultatiPensione.Item("DeduzFam") = DeduzFam
            Case Else
                RigaRisultatiPensione.Item("detlavdip") = DetLavDip
                RigaRisultatiPensione.Item("detconiuge") = DetConiuge
                RigaRisultatiPensione.Item("detfigli") = DetFigli
        End Select

        ' Scrittura dei dati sulla pensione
        ' Scrive in archivio il valore della pensione
        ImpPensPrivOrfani = ImpPensPrivOrfani + ((DetConiuge + DetLavDip + DetFigli + DetAltre) * 12)
        ' IrpefSuPens is the monthly tax after detrazioni. The adjustment above keeps it at zero
        ' or more.
        RigaRisultatiPensione.Item("IrpefSuPens") = (ImpPensPosIrpef / 12 - TotaleDetrazioni)
        ' ImpPensPrivOrfani has just been raised by 12 times DetConiuge, DetLavDip, DetFigli
        ' and DetAltre. The net is therefore the pension / 12, less (tax / 12 - detrazioni), less
        ' the regional figure. A pension of 24000, tax of 4800, detrazioni of 100 and regional
        ' 20 give (25200 - 4800 - 240) / 12 = 1680.
        RigaRisultatiPensione.Item("ImpPensioneNetta") = (ImpPensPrivOrfani - (ImpPensPosIrpef + (ImpIrpefRegionale * 12))) / 12

        ' FlagCalcolaPensione marks a finished calculation; it is set only on this successful
        ' path.
        FlagCalcolaPensione = 1

        DsCarriera.DatiCarriera.DefaultView.Sort = "DataCorrente"

        Return True


' Handler for On Error GoTo. Error 9 ends the function with its default False. Other errors resume
' at the next statement, so the calculation may finish with partial values.
gesterr:
        Select Case Err.Number
            Case 9
                ShowError()
                Exit Function
            Case Else
                ShowError()
                Resume Next
        End Select
    End Function

    ''' <summary>
    ''' Derives the part-time ratio between hours worked and hours due from the DatiOreGiorno rows
    ''' up to DataCalcolo, and from it the number of days not worked. On the main path GiorniTotali
    ''' is added to and never reset, so callers pass it at 0.
    ''' </summary>
    Sub PercRapportoOregiorno(ByVal DataCalcolo As Date, ByRef GiorniTotaliPartTime As Integer, ByRef OreGiorniFatte As Double, ByRef OreGiornidaFare As Double, ByRef GiorniTotali As Long, ByRef PercOreGiorno As Single, Optional ByRef Stato As Integer = 0)
        Dim AppoggioAnni As Integer
        Dim AppoggioMesi As Integer
        Dim AppoggioGiorno As Integer
        ' With no rows, or a date before DataErrata, the totals are zeroed, while PercOreGiorno
        ' and GiorniTotaliPartTime keep whatever the caller passed.
        If DsCalcoli.Tables("DatiOreGiorno").Rows.Count = 0 Or DataCalcolo < DataErrata Then
            OreGiorniFatte = 0
            OreGiornidaFare = 0
            GiorniTotali = 0
            Exit Sub
        End If

        ' Controlla quanti giorni da calcolare
        OreGiorniFatte = 0
        OreGiornidaFare = 0
        Try

            ' Rows are read in table order. Each period that ends before DataCalcolo counts in
            ' full; the first one that does not is cut at DataCalcolo and ends the loop. Rows must
            ' therefore be in date order.
            For Each Rigaore As DataRow In DsCalcoli.Tables("DatiOreGiorno").Rows
                Dim DataInizio As Date = Rigaore.Item("DataInizio")
                Dim DataFine As Date = Rigaore.Item("DataFine")
                Dim OreMansione As Integer = Rigaore.Item("OreMansione")
                Dim OreFatte As Integer = Rigaore.Item("OreFatte")
                Dim Giorni As Integer = Rigaore.Item("Giorni")
                If DataFine < DataCalcolo Then
                    OreGiorniFatte = OreGiorniFatte + (Giorni * OreFatte)
                    OreGiornidaFare = OreGiornidaFare + (Giorni * OreMansione)
                    GiorniTotali = GiorniTotali + Giorni
                Else
                    ' The cut period counts days on a 360-day year with 30-day months: 1 year 2
                    ' months 5 days gives 360 + 60 + 5 = 425.
                    CalcDiffDate(DataInizio, DataCalcolo, AppoggioAnni, AppoggioMesi, AppoggioGiorno, False)
                    Giorni = (AppoggioAnni * 360) + (AppoggioMesi * 30) + AppoggioGiorno
                    OreGiorniFatte = OreGiorniFatte + (Giorni * OreFatte)
                    OreGiornidaFare = OreGiornidaFare + (Giorni * OreMansione)
                    GiorniTotali = GiorniTotali + Giorni
                    Exit For
                End If
            Next
        Catch ex As Exception
            MostraErrore(ex, "Errore in calcola percentuali part time", "")
        End Try
        ' With no hours due the ratio is 1, which means no part-time loss. Otherwise, 600 hours
        ' worked of 900 due gives 0.667, and 300 days give 300 - 200 = 100 days not worked.
        If OreGiornidaFare = 0 Then
            PercOreGiorno = 1
        Else
            PercOreGiorno = OreGiorniFatte / OreGiornidaFare
        End If

        GiorniTotaliPartTime = GiorniTotali - (GiorniTotali * PercOreGiorno)

    End Sub

    ''' <summary>
    ''' Converts the part-time days not worked into years and months. Returns False with zeros when
    ''' part time was not chosen.
    ''' </summary>
    Friend Function CalcolaMesiPartTime(ByVal DataCalcolo As Date, ByRef AnniPartTime As Integer, ByRef MesiPartTime As Integer) As Boolean
        ' Controlla se è stato optato per il  part time
        If DatiAnagrafe.CkPartTimeP = False Then
            AnniPartTime = 0
            MesiPartTime = 0
            Return False
        End If

        Dim OreGiorniffatte As Integer
        Dim OreGiorniDaFare As Integer
        Dim GiorniTotali As Integer
        Dim PercOreGiorno As Integer
        Dim StatoInterno As Integer
        Dim GiorniTotalForPartTime As Integer
        Dim AppoggioGiorni As Integer

        PercRapportoOregiorno(DataCalcolo, GiorniTotalForPartTime, OreGiorniffatte, OreGiorniDaFare, GiorniTotali, PercOreGiorno, StatoInterno)

        ' DividiGiorni splits the days not worked into years, months and days; the months are then
        ' rounded and normalised.
        DividiGiorni(GiorniTotalForPartTime, AnniPartTime, MesiPartTime, AppoggioGiorni, StatoInterno)


        ' Arrotonda il numero di mesi in base ai giorni
        MesiPartTime = MesiPartTime + (AnniPartTime * 12)
        ' More than 15 leftover days add a month: 1 year 2 months 20 days give 14 + 1 = 15 months,
        ' which is 1 year 3 months.
        If AppoggioGiorni Mod 30 > 15 Then
            MesiPartTime = MesiPartTime + 1
        End If

        ' Ricava gli anni dal numero dei mesi
        AnniPartTime = MesiPartTime \ 12

        ' Ricava i mesi arrotondati dal numero totale di mesi
        MesiPartTime = MesiPartTime Mod 12
        Return True


    End Function
    ''' <summary>
    ''' Funzione che permette di calcolare la percentuale retributiva da riconoscere
    ''' sull'ultimo stipendio. Si applica però solo alla percentuale retributiva,
    ''' quando la pensione è fatta con mista: solo i dipendenti tecnici hanno diritto
    ''' a questa agevolazione. Non è possibile calcolare questo valore nel caso in cui si
    ''' applichi nel ramo retributivo anche lo scaglione del contributivo, perchè il Combudose
    ''' non riconosce percentuali inferiori al 44%
    ''' </summary>
    ''' <param name="Mesi95"></param>
    ''' <param name="MesiTotali"></param>
    ''' <param name="PercTot"></param>
    ''' <remarks></remarks>
    Sub CalcolaPercentualeRetributivo(ByVal Mesi95 As Integer, ByVal MesiTotali As Integer, ByRef PercTot As Single)
        ' Questo controllo è stato messo nel caso in cui uno abbia già lavorato fino al 1995
        ' e poi si sia preso l'aspettativa perdendo le quote. Questo caso si verifica nel caso
        ' dei politici, dei dipendenti all'estero e dei precaruolo al ministero della
        ' pubblica istruzione.
        If MesiTotali <= 0 Then
            PercTot = 0
            Exit Sub
        End If

        ' Imposta i coefficienti per calcolare la percentuale retributiva per gli impiegati civili
        ' dello stato tecnico
        Dim PercAnni_1 As Double = 1 / 6          ' 1/6 per anno
        Dim PercAnni_2 As Double = 35 / 180
        Dim PercAnni_3 As Double = 0.15
        Dim PercOltre35 As Double = 35 - (PercAnni_3 * 15 * 12)
        Dim Perc92 As Double = PercAnni_1
        Dim Perc95 As Double = (PercAnni_2 - PercAnni_1) * Mesi95
        Dim Perc96 As Double = 0
        Dim Perc97 As Double = 0
        Dim Indice As Integer = 0

        Dim PercRetrib_1 As Single = Math.Round(PercAnni_1 * MesiTotali, 4)
        Dim PercRetrib_2 As Single = Math.Round(PercAnni_2 * MesiTotali, 4)
        Dim PercRetribOltre As Single = Math.Round(PercAnni_3 * MesiTotali + PercOltre35, 4)
        Dim PercRetribSupplementare As Single = Math.Round(Perc92 * MesiTotali + Perc95, 4)

        ' Mesi95 of 0 matches the first Case, so the 0 To 180 branch only sees 1 to 180. There,
        ' once MesiTotali exceeds Mesi95, the lower of the two lines applies: Mesi95 120 and
        ' MesiTotali 300 give min(53, 53.33) = 53. Above 180, 480 months give 0.15 × 480 + 8 = 80.
        ' A negative Mesi95 leaves PercTot unchanged.
        Select Case Mesi95
            Case 0
                PercTot = PercRetrib_1
            Case 0 To 180
                If MesiTotali <= Mesi95 Then
                    PercTot = PercRetrib_2
                Else
                    If PercRetribOltre > PercRetribSupplementare Then
                        PercTot = PercRetribSupplementare
                    Else
                        PercTot = PercRetribOltre
                    End If
                End If
            Case Is > 180
                If MesiTotali <= 180 Then
                    PercTot = PercRetrib_2
                Else
                    PercTot = PercRetribOltre
                End If
        End Select

    End Sub
    ''' <summary>
    ''' Returns a fixed amount; Anno does not affect it.
    ''' </summary>
    Public Function ImportoMassimoPensionabileRetributivo(ByVal Anno As Integer) As Decimal
        Dim ImpMassimoRetributivo As Decimal = -2000
        Return ImpMassimoRetributivo
    End Function
    ''' <summary>
    ''' Returns a fixed amount; Anno does not affect it.
    ''' </summary>
    Public Function ImportoMassimoPensionabileContributivo(ByVal Anno As Integer) As Decimal
        Dim ImpMassimoRetributivo As Decimal = -1000000
        Return ImpMassimoRetributivo
    End Function
    ''' <summary>
    ''' Tells whether a seniority pension is allowed on DataPensione. Forty contribution years
    ''' suffice; otherwise a date band sets a minimum age and minimum years, and from 2010 a quota
    ''' on age plus contributions in months. Invalid inputs show a status-bar message and return
    ''' False.
    ''' </summary>
    Public Function ControllaPensioneAnzianita(ByVal DataPensione As Date, ByVal DataNascita As Date, ByVal Sesso As String, ByVal MesiTotalePensione As Integer, ByRef Stato As Integer) As Boolean
        Dim AnniEta As Integer
        Dim AnniIva As Integer = 0
        Dim Anni As Integer
        Dim Mesi As Long
        Dim Giorni As Integer
        Dim StatoDate As Integer
        Dim EtaMinima As Integer
        Dim AnniMinimi As Integer
        Dim Quota As Integer
        Dim AnniContributi As Integer
        ControllaPensioneAnzianita = False
        If Not DataNascita > DateSerial(1930, 1, 1) Then
            MsgBar("La data di nascita sembra errata", 0)
        ElseIf DataPensione < DateSerial(1980, 1, 1) Then
            MsgBar("La data di pensionamento sembra errata", 0)
        ElseIf DataNascita >= DataPensione And DataPensione > DateSerial(1950, 1, 1) Then
            MsgBar("La data di nascita non può essere successiva alla data di pensione", 0)
        ElseIf UCase(Sesso) <> "M" And UCase(Sesso) <> "F" Then
            MsgBar("Non è stato specificato il sesso", 0)
        Else
            Dim SommaDetrazioni As Integer = 0

            ' Controllo se la pensione ha diritto agli arrotondamenti
            Dim AnnoPensione As Integer = DataPensione.Year
            Dim DataFineAnno As Date = DateSerial(AnnoPensione, 12, 31)
            Dim MesiIva As Integer = 0
            Dim GiorniFinaliIva As Integer = 0
            Dim MesiEta As Integer = 0
            Dim GiorniEta As Integer = 0

            ' Age is taken both on the day before the pension date and at the end of the pension
            ' year. The year-end figures are used unless the 1 September 2012 case below applies.
            CalcDiffDate(DataNascita, DataPensione.AddDays(-1), AnniEta, MesiEta, GiorniEta, StatoDate)
            CalcDiffDate(DataNascita, DataFineAnno, AnniIva, MesiIva, GiorniFinaliIva, StatoDate)
            Dim MesiEtaTotali As Integer = AnniEta * 12 + MesiEta
            Dim MesiIvaTotali As Integer = AnniIva * 12 + MesiIva

            If AnniIva > 100 Then
                MsgBox("Errore nei calcoli dell'anzianità per pensione", MsgBoxStyle.Critical, "Attenzaione")
            Else
                Anni = Nothing
                Mesi = Nothing
                Giorni = Nothing
                ' Months from the pension date to year end count toward contributions, with more
                ' than 15 leftover days adding one: 9 months 21 days count as 10.
                CalcDiffDate(DataPensione, DataFineAnno, Anni, Mesi, Giorni, StatoDate)
                Dim MesiFineAnno As Integer = (Anni * 12) + Mesi

                If Giorni > 15 Then MesiFineAnno = MesiFineAnno + 1
                ' Calcola la possibilità alla pensione in base ai mesi e all'anzianita
                Dim MesiPensioneTotale As Integer = 0
                Dim AnniRiferimento As Integer = 0
                ' A pension on 1 September 2012 with FlagQuota96 set uses age at the pension date
                ' and the contributions as passed; every other date extends both to the end of the
                ' year.
                If DataPensione = DateSerial(2012, 9, 1) And FlagQuota96 Then
                    AnniRiferimento = AnniEta
                    MesiPensioneTotale = MesiEtaTotali + MesiTotalePensione
                    AnniContributi = MesiTotalePensione \ 12
                Else
                    AnniRiferimento = AnniIva
                    MesiPensioneTotale = MesiIvaTotali + MesiTotalePensione + MesiFineAnno
                    AnniContributi = (MesiTotalePensione + MesiFineAnno) \ 12
                End If

                If Not AnniContributi < 40 Then
                    ControllaPensioneAnzianita = True
                Else
                    Select Case DataPensione
                        Case DateSerial(1998, 1, 1) To DateSerial(1998, 12, 31)
                            EtaMinima = 53
                            AnniMinimi = 36
                        Case DateSerial(1999, 1, 1) To DateSerial(1999, 12, 31)
                            EtaMinima = 53
                            AnniMinimi = 37
                        Case DateSerial(2000, 1, 1) To DateSerial(2000, 12, 31)
                            EtaMinima = 54
                            AnniMinimi = 37
                        Case DateSerial(2001, 1, 1) To DateSerial(2001, 12, 31)
                            EtaMinima = 55
                            AnniMinimi = 37
                        Case DateSerial(2002, 1, 1) To DateSerial(2002, 12, 31)
                            EtaMinima = 55
                            AnniMinimi = 37
                        Case DateSerial(2003, 1, 1) To DateSerial(2003, 12, 31)
                            EtaMinima = 56
                            AnniMinimi = 37
                        Case DateSerial(2004, 1, 1) To DateSerial(2005, 12, 31)
                            EtaMinima = 56
                            AnniMinimi = 38
                        Case DateSerial(2006, 1, 1) To DateSerial(2007, 12, 31)
                            EtaMinima = 57
                            AnniMinimi = 39
                        Case DateSerial(2008, 1, 1) To DateSerial(2009, 12, 31)
                            EtaMinima = 58
                            AnniMinimi = 35
                            Quota = 0
                        Case DateSerial(2010, 1, 1) To DateSerial(2010, 12, 31)
                            Quota = 95
                            EtaMinima = 59
                            AnniMinimi = 35
                        Case DateSerial(2011, 1, 1) To DateSerial(2012, 12, 31)
                            Quota = 96
                            EtaMinima = 60
                            AnniMinimi = 35
                        Case Is >= DateSerial(2013, 1, 1)
                            Quota = 97
                            EtaMinima = 61
                            AnniMinimi = 35
                    End Select
                    ' MesiPensioneTotale, age plus contribution months, must also reach the quota
                    ' in months. A year-end age of 60 years 6 months (726) plus 36 years (432)
                    ' gives 1158, which meets quota 96 (1152). Bands without a quota use 0, which
                    ' any total meets.
                    If AnniRiferimento >= EtaMinima And AnniContributi >= AnniMinimi Then
                        If Not MesiPensioneTotale < Quota * 12 Then
                            ControllaPensioneAnzianita = True
                        End If
                    End If
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Builds the revalued average annual salary over a window ending at DataCessazione. It records
    ''' one DsPensione.ImportiStipendiMedi row per year and a summary row in
    ''' DsPensione.StipendioMedio. Through its reference parameters it returns the window start, the
    ''' capped month count and the cessation month's contingenza times 12. Returns -1 without salary
    ''' rows and 0 for an unknown type.
    ''' </summary>
    Function ImpStipendioMedio(ByRef DataCessazione As Date, ByVal TipoCalcoloPensione As String, ByRef MesiDal92 As Integer, _
                            ByRef DataIniziale As Date, ByRef ContingenzaFinale As Decimal, _
                           Optional ByVal Stato As Integer = 0) As Decimal
        On Error GoTo gesterr
        Dim DataInizioMedia As Date
        MsgBar("Calcolare stipendio medio", 0)
        If DsCalcoli.ImportiStipendiMensili.Rows.Count = 0 Then
            MsgBar("Impossibile calcolare stipendio medio: mancano stipendi mensili ", 0)
            ImpStipendioMedio = -1
            Exit Function
        End If
        Dim Conf92 As String = "N"

        ' pensione fino al 92, lo stipendio migliore viene
        ' ricercato dal 1995. Nel caso di
        ' pensione inabilita e con la doppia pensione il calcolo riguarda
        ' gli stipendi dell'ultimo quinquennio.
        ' In tal caso DataIniziale viene riferita alla data di pensionamento
        ' meno i 60 mesi.
        If TipoCalcoloPensione = "R" Then
            If MesiDal92 > 120 Then MesiDal92 = 120
            DataInizioMedia = DataCessazione.AddMonths(-MesiDal92)
            DataInizioMedia = DataInizioMedia.AddDays(1)
        ElseIf TipoCalcoloPensione = "I" Then
            Conf92 = "F"
            If MesiDal92 > 60 Then MesiDal92 = 60
            DataInizioMedia = DataCessazione.AddMonths(-MesiDal92)
            DataInizioMedia = DataInizioMedia.AddDays(1)
        ElseIf TipoCalcoloPensione = "M" Then
            DataInizioMedia = DateSerial(1993, 1, 1)
        Else

            MsgBar("Importo Medio non calcolato", 0)
            ImpStipendioMedio = Nothing
            Exit Function
        End If
        DataIniziale = DataInizioMedia

        ' The table's first row is taken as the earliest month with data; a window that starts
        ' earlier is moved forward to it.
        Dim Anno As Integer = DsCalcoli.ImportiStipendiMensili.Rows(0).Item("Anno")
        Dim Mese As Integer = DsCalcoli.ImportiStipendiMensili.Rows(0).Item("Mese")
        Dim DataConfronto As Date = DateSerial(Anno, Mese, 1)

        ' Controllo la coerenza delle date
        If DataConfronto > DataIniziale Then
            DataIniziale = DataConfronto
        End If

        ' Trova gli indici istat - lo stipendio viene calcolato per il fine anno.
        Dim AnnoCessazione As Integer = DataCessazione.Year
        ' Salaries are revalued to the ISTAT index of the year before cessation.
        Dim IndiceIstatCessazione As Single = IndiceIstat(AnnoCessazione - 1, Nothing, Nothing)

        ' calcola la media spostando la data avanti di tanto, quanto è stata la differenza 
        ' nel tempo.
        Dim NumeroMesi As Integer = 0
        Dim ImportoStipendioMedio As Integer = 0
        Dim Punto As Single = 1
        Dim IndiceConfronto As Single = 0

        ' Scrive i valori degli indici istat in una pagina della tabella statica
        Dim AnnoMese As Date = DataCessazione
        Dim AnnoInizio As Integer = DataIniziale.Year
        Dim MeseIniziale As Integer = DataIniziale.Month

        Dim AnnoIniziale As Integer = DataIniziale.Year
        ' TabellaValoriIndiciIstat records each window year's index in DsPensione.IndiciIstat for
        ' display.
        TabellaValoriIndiciIstat(AnnoIniziale, AnnoMese.Year)

        ' Ciclo che cerca le righe in base ai mesi
        Do While AnnoInizio <= AnnoMese.Year

            ' Calcola le date iniziali e finali
            Dim DataCorrente As Date = DateSerial(AnnoInizio, 1, 1)
            Dim DataFineAnno As Date = DateSerial(AnnoInizio, 12, 31)
            Dim StringaData As String = "Anno = " & AnnoInizio

            Dim NumeroMesiTrovati As Integer = 0
            ' Only the window's first year is limited to months from the start month, and only the
            ' cessation year to months up to the cessation month; the years between take every
            ' month row.
            If AnnoInizio = DataInizioMedia.Year Then
                DataCorrente = DataInizioMedia

                StringaData = "Anno = " & AnnoInizio & " and mese >= " & DataCorrente.Month

            ElseIf AnnoInizio = AnnoMese.Year Then
                DataFineAnno = AnnoMese
                StringaData = "Anno = " & AnnoInizio & "  and Mese <= " & DataFineAnno.Month
                NumeroMesiTrovati = 0
            ElseIf AnnoInizio > AnnoMese.Year Then
                Exit Do
            End If
            ' calcola il punto per anno
            Select Case AnnoInizio
                ' Years before the one preceding cessation get an extra 1% for each year of
                ' distance: with cessation in 2010, the year 2005 gets 1 + (2009 - 2005) × 0.01 =
                ' 1.04.
                Case AnnoCessazione, AnnoCessazione - 1
                    Punto = 1
                Case Else
                    Punto = 1 + ((AnnoCessazione - 1 - AnnoInizio) * 0.01)
            End Select
            Dim Righemensili As DataRow()

            Righemensili = DsCalcoli.ImportiStipendiMensili.Select(StringaData)
            Dim NumeroMesiAnno As Decimal = Righemensili.Length + NumeroMesiTrovati
            Dim RigaTabella As DataRow = DsPensione.ImportiStipendiMedi.NewRow

            ' Sums over the selected months. TotStipendioAnno adds Maggiore and contingenza to
            ' Stipendio.
            Dim StipendioAnnoCorrente As Decimal = DsCalcoli.ImportiStipendiMensili.Compute("Sum(Stipendio)", StringaData)
            Dim ImpStipContingenza As Decimal = DsCalcoli.ImportiStipendiMensili.Compute("Sum(Contingenza)", StringaData)
            Dim StipendioMaggiore As Decimal = DsCalcoli.ImportiStipendiMensili.Compute("Sum(Aggiuntivi)", StringaData)
            Dim StipendioMaggiorazione As Decimal = DsCalcoli.ImportiStipendiMensili.Compute("Sum(Maggiore)", StringaData)

            ' Nel dirigenti dello stato viene calcolata una maggiorazione del 18%
            ' Nella pensione l'utilizzo di questo stipendio deve essere solo al 18%
            Dim StipMag18 As Decimal = (StipendioAnnoCorrente * 18) / 100
            ' Lo stipendio del 18 non deve essere calcolato nei parziali
            Dim TotStipendioAnno As Decimal = StipendioAnnoCorrente + StipendioMaggiorazione + ImpStipContingenza

            ' Imposta nella riga della tabella l'anno corrispondente
            RigaTabella("CodiceDipende") = CodiceDipende
            RigaTabella("TipoCalcolo") = Conf92
            RigaTabella("Anno") = AnnoInizio
            RigaTabella("TipoCalcoloMedia") = TipoCalcoloPensione
            RigaTabella("NumeroMesi") = NumeroMesiAnno
            RigaTabella("StipendioAnno") = StipendioAnnoCorrente
            RigaTabella("Imp18") = StipendioMaggiorazione
            RigaTabella("StipendioCon18") = StipendioAnnoCorrente + StipendioMaggiorazione
            RigaTabella("IIS") = ImpStipContingenza
            RigaTabella("TotaleAnnoCon18") = TotStipendioAnno

            Dim AppoggioAnno As Integer = 0
            Dim Appoggiomese As Integer = 0
            Dim AppoggioIndiceIstat As Single = IndiceIstat(AnnoInizio, AppoggioAnno, Appoggiomese)
            ' IndiceConfronto is only displayed, and it is raised to 100 for indexes below 100.
            ' The revaluation divides by the raw index of the year.
            If AppoggioIndiceIstat < 100 Then
                IndiceConfronto = 100
            End If
            If IndiceConfronto = 0 Then
                IndiceConfronto = AppoggioIndiceIstat
            End If
            Dim CoefRivalutazione As Single = IndiceIstatCessazione / AppoggioIndiceIstat
            RigaTabella("IndiceIstatAnno") = IndiceConfronto
            RigaTabella("IndiceIstatIniziale") = IndiceIstatCessazione
            RigaTabella("CoefRivalutazione") = CoefRivalutazione
            RigaTabella("PuntoPerAnni") = Punto

            ' Calcola la rivalutazione
            Dim StipendioRivalutato As Decimal = TotStipendioAnno * Punto * CoefRivalutazione
            RigaTabella("StipendioRivalutato") = StipendioRivalutato
            ' Calcola lo stipendio tecnico moltiplicando lo stipendio rivalutato per
            ' il numero di mesi
            Dim ImportoTecnico As Decimal = StipendioRivalutato * Righemensili.Length
            RigaTabella("StipendioTecnico") = ImportoTecnico

            ' Each year's revalued total is weighted by its month count, and the sum is divided by
            ' all months. Twelve rows of 2000 with coefficient 1.02 give 24480 × 12 = 293760, and
            ' 293760 / 12 = 24480. ImportoStipendioMedio is an Integer, so each running sum is
            ' rounded to a whole unit.
            ImportoStipendioMedio = CInt(ImportoStipendioMedio + ImportoTecnico)
            NumeroMesi = NumeroMesi + Righemensili.Length

            ' Aggiunge la riga alla tabella
            DsPensione.ImportiStipendiMedi.Rows.Add(RigaTabella)

            ' Incrementa l'anno
            AnnoInizio = AnnoInizio + 1
            MeseIniziale = 1
            IndiceConfronto = 0           ' Azzera la variabile indice di controllo
        Loop
        ' The summary sums every ImportiStipendiMedi row of the same type, including rows left by
        ' earlier calls since DsPensione was cleared. The returned average uses only this call's
        ' totals.
        Dim StringaCalcoloSu As String = "TipoCalcoloMedia = '" & TipoCalcoloPensione & "'"
        Dim ImportoMedioComplessivo As Decimal = DsPensione.ImportiStipendiMedi.Compute("Sum(StipendioTecnico)", StringaCalcoloSu)
        Dim MesiComplessivi As Decimal = DsPensione.ImportiStipendiMedi.Compute("Sum(Numeromesi)", StringaCalcoloSu)
        Dim Indiceanno As Integer
        Dim IndiceMese As Integer
        Indiceanno = DataCessazione.Year
        IndiceMese = DataCessazione.Month
        Dim StringaData1 As String = "anno = " & Indiceanno & " and mese = " & IndiceMese
        Dim RigheStipendi As DataRow()
        RigheStipendi = DsCalcoli.ImportiStipendiMensili.Select(StringaData1)
        ' The cessation month's contingenza, annualised, goes back to the caller. A missing row
        ' for that month raises an error, which is handled at gesterr.
        ContingenzaFinale = RigheStipendi(0).Item("Contingenza") * 12
        Dim AliquotaMedia As Decimal = ImportoStipendioMedio / NumeroMesi

        ' scrive gli elementi calcolati sulla tabella riepilogativa
        Dim RigaStipendioMedio As DataRow
        RigaStipendioMedio = DsPensione.StipendioMedio.NewRow
        RigaStipendioMedio.Item("CodiceDipende") = CodiceDipende
        RigaStipendioMedio.Item("TipoCalcolo") = Conf92
        RigaStipendioMedio.Item("MesiComplessivi") = MesiComplessivi
        RigaStipendioMedio.Item("ImportoComplessivoTecnico") = ImportoMedioComplessivo
        RigaStipendioMedio.Item("Contingenza") = ContingenzaFinale
        RigaStipendioMedio.Item("ImportoMedio") = AliquotaMedia
        DsPensione.StipendioMedio.Rows.Add(RigaStipendioMedio)


        ImpStipendioMedio = AliquotaMedia
        Exit Function

' Error 9 exits with the value assigned so far, which is 0 if none. Other errors resume at the
' next statement.
gesterr:
        Select Case Err.Number
            Case 9
                ShowError()
                Exit Function
            Case Else
                ShowError()
                Resume Next
        End Select
    End Function

    ''' <summary>
    ''' Appends one row per year, from AnnoIniziale to AnnoFinale, to DsPensione.IndiciIstat. Each
    ''' row holds the year's index, the index of the year before AnnoFinale, and the comparison
    ''' index, which is 100 when the year's index is below 100.
    ''' </summary>
    Sub TabellaValoriIndiciIstat(ByRef AnnoIniziale As Integer, _
                      ByVal AnnoFinale As Integer)

        ' Questa procedura riempie la tabella DsPensione.IndiciIstat, dove
        ' vengono memorizzati i dati relativi agli indici istat necessari
        ' per fare i calcoli della rivalutazione dello stipendio

        ' prende l'indice dell'anno precedente all'anno finale
        Dim AnnoCorrente As Integer = AnnoIniziale
        Dim IndiceIstatFinale As Single = IndiceIstat(AnnoFinale - 1, Nothing, Nothing)


        Do While AnnoCorrente <= AnnoFinale
            Dim IndiceConfronto As Single = 0
            Dim Punto As Integer = 1

            Dim Mese As Integer
            Dim AnniTrovati As Integer
            Dim IndiceAnno As Integer = AnnoCorrente
            Select Case IndiceAnno
                Case AnnoFinale, AnnoFinale - 1
                    Punto = 1
                Case Else
                    Punto = 1 + ((AnnoFinale - 1 - AnnoCorrente) * 0.01)
            End Select
            Dim IndiceIstatCorrente As Single

            Mese = Nothing
            AnniTrovati = Nothing
            IndiceIstatCorrente = IndiceIstat(AnnoCorrente, Mese, AnniTrovati)
            ' Questo nel caso che il dipendente inizi nel 93

            If IndiceIstatCorrente < 100 Then
                IndiceConfronto = 100
            End If
            If IndiceConfronto = 0 Then IndiceConfronto = IndiceIstatCorrente
            ' calcola il coefficiente di rivalutazione
            Dim CoeffRivalutazione As Single = IndiceIstatFinale / IndiceConfronto

            Dim RigaIndici As DataRow
            RigaIndici = DsPensione.IndiciIstat.NewRow
            RigaIndici.Item("Anno") = AnnoCorrente
            RigaIndici.Item("IndiceTrovato") = IndiceIstatCorrente
            RigaIndici.Item("IndiceFinale") = IndiceIstatFinale
            RigaIndici.Item("IndiceAnno") = IndiceConfronto

            DsPensione.IndiciIstat.Rows.Add(RigaIndici)

            AnnoCorrente = AnnoCorrente + 1
        Loop

    End Sub
    ''' <summary>
    ''' Controlla le possibilità per andare in pensione. La possibilita 
    ''' si ha in due modi:
    ''' In base alla possibilita data dall'eta 
    ''' In base all'anzianità: si può andare, quindi, quando si è superata
    ''' una quota di riferimento, che legata all'anno, prescinde dall'età
    ''' </summary>
    ''' <param name="DataPensione">Data pensionamento</param>
    ''' <param name="DataNascita"></param>
    ''' <param name="Sesso"></param>
    ''' <param name="MesiTotalePensione">Mesi utili per la pensione</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function ControllaPensioneAnticipata(ByVal DataPensione As Date, _
                               ByVal DataNascita As Date, _
                               ByVal Sesso As String, _
                               ByVal MesiTotalePensione As Integer, _
                               ByRef Stato As Integer) As Boolean

        ' Early-pension check from 2012. The person must be at least 57, that is 684 months by
        ' DateDiff. Contribution months plus the months left to year end must reach the threshold
        ' for the sex and date band. Invalid inputs show a message and return False.
        Dim MesiSoglia As Integer
        Dim Etalegge As Integer
        Dim AnniServizio As Integer

        If Not DataNascita > DateSerial(1930, 1, 1) Then
            MsgBar("La data di nascita sembra errata", 0)
            Return False
        ElseIf DataPensione < DateSerial(1990, 1, 1) Then
            MsgBar("La data di pensionamento sembra errata", 0)
            Return False
        ElseIf DataNascita >= DataPensione And DataPensione > DateSerial(1950, 1, 1) Then
            MsgBar("La data di nascita non può essere successiva alla data di pensione", 0)
            Return False
        ElseIf UCase(Sesso) <> "M" And UCase(Sesso) <> "F" Then
            MsgBar("Non è stato specificato il sesso", 0)
            Return False
        End If

        ' Riporta l'anzianita per il check delle possibilità
        Dim EtaMesiPensione As Integer = DateDiff("m", DataNascita, DataPensione)
        Dim Annopensionamento As Integer = Year(DataPensione)
        Dim DataEtaLegge As Date = DateSerial(Annopensionamento, 12, 31)

        Dim AnniEtaLegge As Integer
        Dim MesiEtaLegge As Integer
        Dim GiorniEtaLegge As Integer
        CalcDiffDate(DataNascita, DataEtaLegge, AnniEtaLegge, MesiEtaLegge, GiorniEtaLegge, Stato)


        ' Age at the end of the pension year in months, one more when more than 20 days are left
        ' over. More than 1200 months is treated as a calculation error.
        MesiEtaLegge = AnniEtaLegge * 12 + MesiEtaLegge

        If GiorniEtaLegge > 20 Then MesiEtaLegge = MesiEtaLegge + 1

        Dim AnniEtaPens As Integer
        Dim MesiEtaPens As Integer
        Dim GiorniEtaPens As Integer
        CalcDiffDate(DataNascita, DataPensione.AddDays(-1), AnniEtaPens, MesiEtaPens, GiorniEtaPens, Stato)
        If MesiEtaLegge > 1200 Then
            MsgBox("Errore nei calcoli dell'anzianità per pensione", MsgBoxStyle.Critical, "Attenzione")
            Return False
        End If

        Dim Annipensione As Integer
        Dim Mesipensione As Long
        Dim Giornipensione As Integer
        Dim StatoDate As Integer

        ' Months from the pension date to year end count as contribution, one more when the
        ' leftover exceeds 15 days.
        CalcDiffDate(DataPensione, DataEtaLegge, Annipensione, Mesipensione, Giornipensione, StatoDate)
        Dim EtaMesiPensioneTot As Integer = (Annipensione * 12) + Mesipensione
        If Giornipensione > 15 Then EtaMesiPensioneTot = EtaMesiPensioneTot + 1

        ' Calcola la possibilità alla pensione in base ai mesi e all'anzianita
        Dim MesiPensioneTotale As Integer = MesiTotalePensione + EtaMesiPensioneTot
        Dim Eta2012Uomo As Integer = 57
        If UCase(Sesso) = "M" Then
            ' Case bands are tested in order, so 2030 falls in the 2029 to 2030 band and 535
            ' months apply from 2031. The women's thresholds are 12 months lower in every band. A
            ' man retiring in 2015 with 500 months plus 6 to year end has 506, below 510, and gets
            ' False.
            Select Case DataPensione
                Case DateSerial(2012, 1, 1) To DateSerial(2012, 12, 31)
                    MesiSoglia = 505
                Case DateSerial(2013, 1, 1) To DateSerial(2013, 12, 31)
                    MesiSoglia = 509
                Case DateSerial(2014, 1, 1) To DateSerial(2015, 12, 31)
                    MesiSoglia = 510
                Case DateSerial(2016, 1, 1) To DateSerial(2018, 12, 31)
                    MesiSoglia = 514
                Case DateSerial(2019, 1, 1) To DateSerial(2026, 12, 31)
                    MesiSoglia = 514
                Case DateSerial(2027, 1, 1) To DateSerial(2028, 12, 31)
                    MesiSoglia = 531
                Case DateSerial(2029, 1, 1) To DateSerial(2030, 12, 31)
                    MesiSoglia = 533
                Case Is >= DateSerial(2030, 1, 1)
                    MesiSoglia = 535
            End Select
        ElseIf UCase(Sesso) = "F" Then
            Select Case DataPensione
                Case DateSerial(2012, 1, 1) To DateSerial(2012, 12, 31)
                    MesiSoglia = 493
                Case DateSerial(2013, 1, 1) To DateSerial(2013, 12, 31)
                    MesiSoglia = 497
                Case DateSerial(2014, 1, 1) To DateSerial(2015, 12, 31)
                    MesiSoglia = 498
                Case DateSerial(2016, 1, 1) To DateSerial(2018, 12, 31)
                    MesiSoglia = 502
                Case DateSerial(2019, 1, 1) To DateSerial(2026, 12, 31)
                    MesiSoglia = 502
                Case DateSerial(2027, 1, 1) To DateSerial(2028, 12, 31)
                    MesiSoglia = 519
                Case DateSerial(2029, 1, 1) To DateSerial(2030, 12, 31)
                    MesiSoglia = 521
                Case Is >= DateSerial(2030, 1, 1)
                    MesiSoglia = 523
            End Select
        End If
        If EtaMesiPensione >= Eta2012Uomo * 12 And MesiPensioneTotale >= MesiSoglia Then
            If Not AnniServizio < Etalegge * 12 Then Return True
        End If
        Return False
    End Function
    ''' <summary>
    ''' Months of salary used for the average. For dates on or before the end of 1995 it is the
    ''' months since the end of 1992. Later it is two thirds of the months since the end of 1995
    ''' plus 18, converted to Integer: the end of 2005 gives 120 × 0.6666 + 18 = 97.99, stored as
    ''' 98. The result is limited to 0 through 120.
    ''' </summary>
    Function MesiDal92(ByVal DataCalcolo As Date, ByVal _
                      Stato As Integer) As Integer
        ' per sapere quanti mesi utili considerare quando prendere lo stipendio medio ho 18 mesi di partenza
        Dim MesiUtiliPartenza As Integer = DateDiff(DateInterval.Month, #12/31/1995#, DataCalcolo) * 0.6666 + 18
        If DataCalcolo <= #12/31/1995# Then MesiUtiliPartenza = DateDiff(DateInterval.Month, #12/31/1992#, DataCalcolo)
        Select Case MesiUtiliPartenza
            Case Is <= 0
                Return 0
            Case 1 To 120
                Return MesiUtiliPartenza
            Case Else
                Return 120
        End Select
    End Function


    Friend Function AnniPensioneVecchiaiaDonne(ByVal DataPensione As Date) As Integer

        AnniPensioneVecchiaiaDonne = 0
        ' Dates from 01/01/2012 on return 65.
        Select Case DataPensione
            Case Is < DateSerial(2010, 1, 1)
                AnniPensioneVecchiaiaDonne = 60
            Case DateSerial(2010, 1, 1) To DateSerial(2011, 12, 31)
                AnniPensioneVecchiaiaDonne = 61
            Case Is >= DateSerial(2012, 1, 1)
                AnniPensioneVecchiaiaDonne = 65
        End Select

    End Function

    ''' <summary>
    ''' Looks up the percentage for an age in years and months in the table valid at DataCalcolo.
    ''' Returns 0 when nothing is found or a value cannot be converted.
    ''' </summary>
    Public Function ImpPercentualeContributivo(ByVal DataCalcolo As Date, ByVal AnniEta As Integer, ByVal MesiEta As Integer, Optional ByVal Stato As Integer = 0) As Single
        Try
            Dim Eta As Integer = AnniEta
            Dim Mese As Integer = MesiEta
            ' Age is limited to 57 through 70 (65 for dates before the end of 2011), and the month
            ' resets to 0 at either limit. The month is kept within 0 to 11 to match the
            ' month-named columns.
            Dim EtaMassima As Integer = 70
            If Mese < 0 Then
                Mese = 0
            ElseIf Mese > 11 Then
                Mese = 11
            End If
            If DataCalcolo < #12/31/2011# Then EtaMassima = 65

            Select Case AnniEta
                Case Is >= EtaMassima
                    Eta = EtaMassima
                    Mese = 0
                Case Is < 57
                    Eta = 57
                    Mese = 0
            End Select

            ' DataTable filters need # dates in month/day/year form, hence the invariant culture.
            ' The latest table start date not after DataCalcolo is chosen. With no such date,
            ' Last() throws, and the general Catch reports the error before 0 is returned.
            Dim FiltroDate As String = "datainizio <=#" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# "
            Dim Ordinamento As String = "DataInizio ASC"
            Dim RigheDate As DataRow() = DsStipendi.Tables("QDatePercentualePensioneContributivo").Select(FiltroDate, Ordinamento)
            Dim DataInizio As Date = RigheDate.Last()(0)
            Dim FiltroPercentuale As String = "DataInizio = #" & DataInizio.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and eta = " & Eta
            Dim RighePercentuale As DataRow() = DsStipendi.Tables("PercentualePensioneContributivo").Select(FiltroPercentuale)
            If RighePercentuale.Length > 0 Then
                ' The column named by the month number holds the percentage: age 62 years 4 months
                ' reads column 4 of the eta 62 row. A DBNull value raises InvalidCastException,
                ' which returns 0 without a message.
                Return RighePercentuale.First()(Mese.ToString)
            End If
        Catch ex As InvalidCastException
            Return 0
        Catch ex As Exception
            MostraErrore(ex, "Calcolo PercentualeContributivo", "")
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Returns the whole-percent reduction for a seniority pension and writes a matching label into
    ''' TipoPensione of Pensione.Rows(0), replacing any earlier label. Inability, old-age and
    ''' privileged types get 0. Other cases depend on age, service years and the pension year, and
    ''' fall back to VecchiaPossibilita when the requirements are not met.
    ''' </summary>
    Public Function PercRid(ByVal MesiPensione As Integer, ByVal Etautente As Integer, ByVal DataPensionamento As Date, ByVal FlagTipoCalcolo As Integer) As Integer
        Dim PercRiduzione As Integer = 0
        Dim AnnoCorrente As Integer
        Dim Anni92 As Integer
        Dim AnnoPensionamento As Integer = DataPensionamento.Year
        AnnoCorrente = AnnoPensionamento
        Dim Sesso As String = DatiAnagrafe.Sesso
        Anni92 = DsCalcoli.DatiCalcolati.Rows(0).Item("AnniPensione92")
        ' Service is split into whole years and leftover months; later branches round the years up
        ' at 8 or 6 leftover months.
        Dim AnniPens As Integer = MesiPensione \ 12
        Dim MesiPens As Integer = MesiPensione Mod 12
        Dim TipoPensione As String = DatiAnagrafe.CodiceTipoPensione
        Dim Soglia As Integer
        Dim AnniMinimi As Integer
        Dim AnniRiferimento As Integer

        If TipoPensione = "InT" Then
            DsPensione.Pensione.Rows(0).Item("TipoPensione") = " Pensione di invalidità totale "
            PercRiduzione = 0
        ElseIf TipoPensione = "Vec" Then
            DsPensione.Pensione.Rows(0).Item("TipoPensione") = " Pensione di vecchiaia "
            PercRiduzione = 0
        ElseIf TipoPensione = "InM" Then
            DsPensione.Pensione.Rows(0).Item("TipoPensione") = " Pensione di inidoneità alla mansione"
            PercRiduzione = 0
        ElseIf TipoPensione = "Pr1" Then
            DsPensione.Pensione.Rows(0).Item("TipoPensione") = " Pensione privilegiata di I categoria"
            PercRiduzione = 0
        ElseIf TipoPensione = "Pr2" Then
            DsPensione.Pensione.Rows(0).Item("TipoPensione") = " Pensione privilegiata di II categoria"
            PercRiduzione = 0
        Else
            ' An age under 30 gets the reduction for the years missing to 35; 40 or more service
            ' years remove any reduction.
            If Etautente < 30 Then
                DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Età incerta - Calcolo fatto per anzianità con riduzioni a 35 "
                VecchiaPossibilita(AnniPens, PercRiduzione)
            ElseIf Not AnniPens < 40 Then
                DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Calcolo fatto per anzianità"
                PercRiduzione = 0
            ElseIf FlagTipoCalcolo = 0 And DataPensionamento >= DateSerial(2008, 1, 1) Then
                Select Case DataPensionamento
                    Case Is < DateSerial(2010, 1, 1)
                        If Etautente >= 58 And AnniPens >= 35 Then
                            DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Calcolo fatto per anzianità senza riduzioni"
                            Return PercRiduzione
                        End If
                    Case DateSerial(2010, 1, 1) To DateSerial(2011, 1, 1)
                        If Etautente >= 59 And AnniPens + Etautente >= 95 Then
                            DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Calcolo fatto per anzianità senza riduzioni"
                            Return PercRiduzione
                        End If
                    Case DateSerial(2011, 1, 1) To DateSerial(2013, 1, 1).AddDays(-1)
                        If Etautente >= 60 And AnniPens + Etautente >= 96 Then
                            DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Calcolo fatto per anzianità senza riduzioni"
                            Return PercRiduzione
                        End If
                    Case Is >= DateSerial(2013, 1, 1)
                        If Etautente >= 61 And AnniPens + Etautente >= 97 Then
                            DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Calcolo fatto per anzianità senza riduzioni"
                            Return PercRiduzione
                        End If
                End Select
                DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Non si può andare - Calcolo fatto per anzianità"
                VecchiaPossibilita(AnniPens, PercRiduzione)
            ElseIf AnnoPensionamento >= 1998 And TipoPensione <> "Con" Then
                If Not MesiPens < 8 Then AnniPens = AnniPens + 1
                Select Case AnnoPensionamento
                    Case 1998
                        Soglia = 53
                        AnniMinimi = 36
                    Case 1999
                        Soglia = 53
                        AnniMinimi = 37
                    Case 2000
                        Soglia = 54
                        AnniMinimi = 37
                    Case 2001
                        Soglia = 55
                        AnniMinimi = 37
                    Case 2002
                        Soglia = 55
                        AnniMinimi = 37
                    Case 2003
                        Soglia = 56
                        AnniMinimi = 37
                    Case 2004
                        Soglia = 56
                        AnniMinimi = 38
                    Case 2005
                        Soglia = 56
                        AnniMinimi = 38
                    Case 2006
                        Soglia = 57
                        AnniMinimi = 39
                    Case 2007
                        Soglia = 57
                        AnniMinimi = 39
                    Case 2008
                        Soglia = 57
                        AnniMinimi = 40
                    Case 2009
                        Soglia = 60
                        AnniMinimi = 40
                    Case 2010, 2011, 2012, 2013
                        Soglia = 61
                        AnniMinimi = 40
                    Case Else
                        Soglia = 62
                        AnniMinimi = 40
                End Select
                If Etautente >= Soglia And AnniPens >= 35 Then
                    DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Calcolo fatto per anzianità senza riduzioni"
                    PercRiduzione = 0
                ElseIf Not AnniPens < AnniMinimi Then
                    DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Calcolo fatto per anzianità senza riduzioni"
                    PercRiduzione = 0
                Else
                    DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Non si può andare - Calcolo fatto per anzianità con riduzioni"
                    VecchiaPossibilita(AnniPens, PercRiduzione)
                End If
            Else
                ' Earlier years and type Con round up at 6 leftover months. The first age
                ' threshold is 52 plus one for every two years after 1996: 1997 gives Int(0.6) +
                ' 52 = 52, 1998 gives 53.
                If Not MesiPens < 6 Then AnniPens = AnniPens + 1
                Soglia = Int((AnnoCorrente - 1996) / 2 + 0.1) + 52
                If Etautente >= Soglia And AnniPens >= 35 Then
                    PercRiduzione = 0
                    DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Calcolo fatto per anzianità, età > 52 + anzianita >35 e < 40 1p"
                Else
                    Select Case AnnoCorrente
                        Case 1996 To 1998
                            Soglia = 36
                        Case 1999 To 2003
                            Soglia = 37
                        Case 2004, 2005
                            Soglia = 38
                        Case 2006, 2007
                            Soglia = 39
                        Case Is >= 2008
                            Soglia = 40
                    End Select
                    If Not AnniPens < Soglia Then
                        PercRiduzione = 0
                        DsPensione.Pensione.Rows(0).Item("TipoPensione") = "In pensione per anzianità, prescindendo da età 2p"
                    Else
                        Select Case AnnoCorrente
                            Case 1996
                                Soglia = 52
                            Case 1997
                                Soglia = 52
                            Case 1998
                                Soglia = 53
                            Case 1999
                                Soglia = 53
                            Case 2000
                                Soglia = 54
                            Case 2001
                                Soglia = 54
                            Case 2002
                                Soglia = 55
                            Case 2003
                                Soglia = 55
                            Case 2004
                                Soglia = 56
                            Case 2005
                                Soglia = 56
                            Case 2006
                                Soglia = 57
                            Case 2007
                                Soglia = 57
                            Case 2008
                                Soglia = 58
                            Case 2009
                                Soglia = 60
                            Case 2010 To 2013
                                Soglia = 61
                            Case Is > 2013
                                Soglia = 62
                        End Select
                        ' The reference age rises as 1992 service falls short of 20 years: 12
                        ' years give 12 + CInt(8 × 2.25 - 0.02) = 12 + 18 = 30, with 20 as the
                        ' floor. Meeting both the age table and this reference applies the
                        ' missing-years scale; otherwise Possibilita37 is tried.
                        AnniRiferimento = Anni92 + CInt((20 - Anni92) * 2.25 - 0.02)
                        If AnniRiferimento < 20 Then AnniRiferimento = 20
                        If Soglia <= Etautente And Val(DatiAnagrafe.EtaAnniDataPensione) >= AnniRiferimento Then
                            VecchiaPossibilita(AnniPens, PercRiduzione)
                            DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Calcolo fatto per anzianità, riduzione per anzianità < 35 3p"
                        ElseIf Not Possibilita37(AnnoCorrente, AnniPens, PercRiduzione) Then
                            DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Non si può andare - Calcolo fatto per anzianità con riduzioni"
                            VecchiaPossibilita(AnniPens, PercRiduzione)
                        End If
                    End If
                End If
            End If
        End If
        Return PercRiduzione
    End Function

    ''' <summary>
    ''' Returns the reversibility share as a factor, so 60 gives 0.6, and 1 when the pension is not
    ''' a reversibility one.
    ''' </summary>
    Public Function PercRidReversibilita() As Single
        If DatiAnagrafe.FlagPensioneReversibilita Then
            Return DatiAnagrafe.PercentualeReversibilita / 100
        Else
            Return 1
        End If
    End Function

    ''' <summary>
    ''' Reduction for the years n missing to 35. 1 to 8 years cost 1 + 2 × (n - 1): 2 missing give
    ''' 3, 8 give 15. 9 to 35 cost 3n - 10: 9 give 17, 35 give 95. More than 35 give 100, none give
    ''' 0. The ranges cover every integer, so the result is True.
    ''' </summary>
    Private Function VecchiaPossibilita(ByVal AnniPens As Integer, ByRef PercRid As Single) As Boolean
        Dim AnniMancanti As Integer = 35 - AnniPens
        Select Case AnniMancanti
            Case 1 To 8
                PercRid = 1 + 2 * (AnniMancanti - 1)
                Return True
            Case 9 To 35
                PercRid = 3 * AnniMancanti - 10
                Return True
            Case Is > 35
                PercRid = 100
                Return True
            Case Is < 1
                PercRid = 0
                Return True
        End Select
        Return False
    End Function

    ''' <summary>
    ''' Reduction measured against 37 years, 2 × (37 - AnniPens) - 1 percent: 33 years give 7. The
    ''' accepted years depend on the year band: 31 to 36 in 1996, 30 to 37 in 1997-2000, 31 to 37 in
    ''' 2001-2005, 32 to 37 in 2006-2009. Outside these it returns False, and the caller then
    ''' replaces the label.
    ''' </summary>
    Private Function Possibilita37(ByVal AnnoInCorso As Integer, ByVal AnniPens As Integer, ByRef PercRid As Single) As Boolean
        DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Anzianità - Detrazioni fatte con riferimento a 37 anni 4p"
        If AnnoInCorso = 1996 And (AnniPens > 30 And AnniPens <= 36) Then
            PercRid = 2 * (37 - AnniPens) - 1
            Return True
        ElseIf AnnoInCorso >= 1997 And AnnoInCorso <= 2000 And AnniPens >= 30 And AnniPens <= 37 Then
            PercRid = 2 * (37 - AnniPens) - 1
            Return True
        ElseIf AnnoInCorso >= 2001 And AnnoInCorso <= 2005 And AnniPens >= 31 And AnniPens <= 37 Then
            PercRid = 2 * (37 - AnniPens) - 1
            Return True
        ElseIf AnnoInCorso >= 2006 And AnnoInCorso <= 2009 And AnniPens >= 32 And AnniPens <= 37 Then
            PercRid = 2 * (37 - AnniPens) - 1
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Checks the five-year minimum for total inability and writes a label into Pensione.Rows(0)
    ''' when it fails. With 18 or more years by 1995, the recognised years are 40 less the age at
    ''' pension plus the service years, capped at 40: age 50 with 25 years gives 15. Returns True
    ''' whenever the minimum is met.
    ''' </summary>
    Public Function CalcolaPensioneInabilitaTotale(ByVal DataPensione As Date) As Boolean
        Dim AnniTotali As Integer
        Dim DataIniziale As Date
        Dim EtaAnni As Integer = DatiAnagrafe.EtaAnniDataPensione
        Dim MesiTotali As Integer = DsCalcoli.DatiCalcolati.Rows(0).Item("AnniPensione") * 12 + DsCalcoli.DatiCalcolati.Rows(0).Item("Mesipensione")
        AnniTotali = MesiTotali \ 12
        If AnniTotali < 5 Then
            DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Anni utili alla pensione inferiori al minimo"
            Return False
        End If

        Dim AnniPensione95 As Integer = DsCalcoli.DatiCalcolati.Rows(0).Item("AnniPensione95")
        Dim AnniRiconosciuti As Integer = 0
        Dim MesiRiconosciuti As Integer = 0
        Dim EtaAnniPens As Integer = DatiAnagrafe.EtaAnniDataPensione
        Dim EtaMesiPens As Integer = DatiAnagrafe.EtaMesiDataPensione
        Dim EtaMinimaUomo As Integer = 60
        Dim MesiUomo As Integer = EtaMinimaUomo * 12
        Dim EtaMinimaDonna As Integer = 40
        Dim MesiDonna As Integer = EtaMinimaDonna * 12
        Dim MesiPensionetotali As Integer = MesiTotali
        ' Months still missing to age 60, never negative.
        Dim MesiIniziali As Integer = MesiUomo - (EtaAnniPens * 12 + EtaMesiPens)
        If MesiIniziali < 0 Then MesiIniziali = 0

        Select Case AnniPensione95
            Case Is >= 18
                If DatiAnagrafe.Sesso = "F" Then
                    AnniTotali = EtaMinimaDonna - DatiAnagrafe.EtaAnniDataPensione + AnniTotali
                Else
                    AnniTotali = EtaMinimaDonna - DatiAnagrafe.EtaAnniDataPensione + AnniTotali
                End If
                If AnniTotali > 40 Then AnniTotali = 40
                AnniRiconosciuti = AnniTotali
                MesiRiconosciuti = 0
            Case Is < 18
                Dim DataCessazione As Date = DatiAnagrafe.DataCessazioneLavoro
                Dim ContingenzaFinale As Decimal
                ContingenzaFinale = 0
                ' With fewer than 18 years by 1995, the average of the last 60 months is computed.
                ' The call also appends rows to the DsPensione salary-average tables.
                Dim RetribuzioneMedia As Decimal = ImpStipendioMedio(DataCessazione, "I", 60, DataIniziale, ContingenzaFinale, 0)
                If DatiAnagrafe.DataCessazioneLavoro < #12/31/2001# Then RetribuzioneMedia = RetribuzioneMedia * 1936.27
                ContingenzaFinale = 0
                Dim MontanteFigurativo As Decimal = RetribuzioneMedia * 0.33 * (MesiIniziali \ 12)
        End Select
        MesiTotali = AnniTotali * 12
        Return True
    End Function

    ''' <summary>
    ''' Writes a label describing the pension type into Pensione.Rows(0). The FrmResoconti label
    ''' turns red when a seniority pension comes too early or the type is unknown. Returns True in
    ''' every path.
    ''' </summary>
    Public Function ControllaPossibilitaPensione(ByVal DataPensione As Date, ByVal TipoPensione As String, ByVal Sesso As String) As Boolean
        Dim DataRiferimento As Date
        Dim AnnoRiferimento As Integer = DataRiferimento.Year
        ' DateDiff by year counts calendar-year changes, so someone born in December 1970 who
        ' retires in January 2001 counts as 31.
        Dim EtaPensione As Integer = DateDiff("yyyy", DatiAnagrafe.DataNascita, DataPensione)
        Dim PensioneVecchiaia As Boolean = False
        Dim PensioneAnzianita As Boolean = False
        If EtaPensione <= 30 Then
            DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Età incerta - Calcolo fatto per anzianità - Anticipata "
        Else
            Select Case UCase(TipoPensione)
                Case "ANZ"
                    ' For ANZ the old-age date is tested before the seniority date from
                    ' CAV_DatePensionamento, so reaching both gives the old-age label.
                    If DataPensione >= DatiAnagrafe.DataPensioneVecchiaia Then
                        PensioneVecchiaia = True
                        DsPensione.Pensione.Rows(0).Item("TipoPensione") = " Pensione di vecchiaia "
                    ElseIf DataPensione >= CAV_DatePensionamento.DataPensioneAnzianita Then
                        PensioneAnzianita = True
                        DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Calcolo fatto per anzianità nessuna riduzione "
                    Else
                        FrmResoconti.EtiTipoPensione.BackColor = Color.Red
                        DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Non si può andare - Calcolo fatto per anzianità"
                    End If
                Case "INT"
                    DsPensione.Pensione.Rows(0).Item("TipoPensione") = " Pensione di invalidità totale "
                Case "VEC"
                    DsPensione.Pensione.Rows(0).Item("TipoPensione") = " Pensione di vecchiaia "
                Case "INM"
                    DsPensione.Pensione.Rows(0).Item("TipoPensione") = " Pensione di inidoneità alla mansione totale "
                Case "PR1"
                    DsPensione.Pensione.Rows(0).Item("TipoPensione") = " Pensione privilegiata di I categoria"
                Case "PR2"
                    DsPensione.Pensione.Rows(0).Item("TipoPensione") = " Pensione privilegiata di II categoria"
                Case Else
                    FrmResoconti.EtiTipoPensione.BackColor = Color.Red
                    DsPensione.Pensione.Rows(0).Item("TipoPensione") = "Non si può andare - Calcolo fatto per anzianità"
            End Select
        End If
        Return True
    End Function

    ''' <summary>
    ''' Builds the contributive montante year by year from DataInizioContributivo to DataCessazione,
    ''' starting from Montanteiniziale (a negative value becomes 0). Each year is recorded in
    ''' DsPensione.MontanteContributivo after the table is cleared. Returns 0 when the start is not
    ''' before the cessation.
    ''' </summary>
    Friend Function ImpMontanteContributivo(ByVal DataInizioContributivo As Date, ByVal DataCessazione As Date, ByVal Montanteiniziale As Decimal, Optional ByVal Stato As Integer = 0) As Decimal
        If DataInizioContributivo >= DataCessazione Then
            Return 0
        End If
        Dim Montante As Decimal = Montanteiniziale
        DsPensione.MontanteContributivo.Rows.Clear()
        Try
            Dim MeseInizio As Integer = DataInizioContributivo.Month
            Dim AnnoCessazione As Integer = DatiAnagrafe.DataCessazioneLavoro.Year
            Dim Indice As Integer = 0
            Dim DataInizio As Date = DataInizioContributivo
            Dim DataFine As Date = DataCessazione
            Dim AnnoCorrente As Integer = DataInizio.Year
            Dim Perc18 As Single = 0
            If DatiAnagrafe.Flag18_Contributivo Then Perc18 = 0.18
            If Montante < 0 Then Montante = 0
            ' Each year revalues the previous montante by the PIL factor and adds the year's
            ' salary times the contribution rate: 10000 × 1.02 + 30000 × 33 / 100 = 20100. The
            ' first year counts months from the start month, the cessation year months up to the
            ' cessation month.
            Do
                Dim DataCorrente As Date = DateSerial(AnnoCorrente, 1, 1)
                Dim DataFineAnno As Date = DateSerial(AnnoCorrente, 12, 31)
                Dim StringaData As String = "Anno = " & AnnoCorrente
                If AnnoCorrente = DataInizio.Year Then
                    DataCorrente = DataInizio
                    StringaData = "Anno = " & AnnoCorrente & " and mese >= " & DataCorrente.Month
                ElseIf AnnoCorrente = DataFine.Year Then
                    DataFineAnno = DataFine
                    StringaData = "Anno = " & AnnoCorrente & "  and Mese <= " & DataFineAnno.Month
                ElseIf AnnoCorrente > DataFine.Year Then
                    Exit Do
                End If
                ' A year with no salary rows makes Compute return DBNull, which cannot become
                ' Decimal; the outer Catch reports it, sets Stato to -1 and returns 0.
                Dim StipendioEffettivo As Decimal = DsCalcoli.ImportiStipendiMensili.Compute("Sum(StipendioEffettivo)", StringaData)
                Dim ContingenzaEffettiva As Decimal = DsCalcoli.ImportiStipendiMensili.Compute("Sum(ContingenzaEffettiva)", StringaData)
                Dim MaggioreEffettivo As Decimal = DsCalcoli.ImportiStipendiMensili.Compute("Sum(MaggioreEffettivo)", StringaData)
                Dim Stipendio As Decimal = DsCalcoli.ImportiStipendiMensili.Compute("Sum(Stipendio)", StringaData)
                Dim Contingenza As Decimal = DsCalcoli.ImportiStipendiMensili.Compute("Sum(Contingenza)", StringaData)
                Dim Maggiore As Decimal = DsCalcoli.ImportiStipendiMensili.Compute("Sum(Maggiore)", StringaData)
                Dim ImpRetribuzione As Decimal = Stipendio + Contingenza
                Dim ImpPerc18 As Decimal = Maggiore
                ' Part-time employees use the effective salary and contingenza columns. The
                ' Maggiore figure is recorded in ImpPerc18 only and does not enter the montante.
                If DatiAnagrafe.CkPartTimeP Then
                    ImpRetribuzione = StipendioEffettivo + ContingenzaEffettiva
                    ImpPerc18 = MaggioreEffettivo
                End If
                Dim RigheMese As DataRow() = DsCalcoli.ImportiStipendiMensili.Select(StringaData)
                Dim PIL As Single = PILIndice(AnnoCorrente)
                Dim Aliquota As Single = AliquotaContribuzione(AnnoCorrente, "LavDip_Statali")
                Try
                    Dim RigaMontante As DataRow = DsPensione.MontanteContributivo.NewRow
                    RigaMontante("Indice") = Indice
                    RigaMontante("Anno") = AnnoCorrente
                    RigaMontante("Mesi") = RigheMese.Length
                    RigaMontante("MontanteAnniprecedenti") = Montante
                    RigaMontante("ImpRetrAnnoCorrente") = ImpRetribuzione
                    RigaMontante("ImpPerc18") = ImpPerc18
                    RigaMontante("ImpRetrAnnoCorrenteCon18") = ImpRetribuzione + ImpPerc18
                    RigaMontante("PIL") = PIL
                    RigaMontante("AliquotaContribuzione") = Aliquota
                    Dim MontanteRivalutato As Decimal = Montante * PIL
                    RigaMontante("MontanteContrRivalutato") = MontanteRivalutato
                    Dim MontanteAnno As Decimal = ImpRetribuzione * Aliquota / 100
                    RigaMontante("MontanteContrAnnoCorrente") = MontanteAnno
                    Dim MontanteComplessivo As Decimal = MontanteAnno + MontanteRivalutato
                    RigaMontante("MontanteCompRivalutato") = MontanteComplessivo
                    DsPensione.MontanteContributivo.Rows.Add(RigaMontante)
                    Montante = MontanteComplessivo
                Catch ex As Exception
                    MostraErrore(ex, "Calcolo Montante Contributivo- Inserimento dati  in tabella montante", "")
                End Try
                AnnoCorrente = AnnoCorrente + 1
                Indice = Indice + 1
            Loop
        Catch ex As Exception
            MostraErrore(ex, "Calcolo Montante Contributivo", "")
            Stato = -1
            Return 0
        End Try
        Return Montante
    End Function

    ''' <summary>
    ''' Turns the pre-1996 career into a figurative montante for the tutto contributivo option. It
    ''' averages contributions per day over a window ending 31/12/1995, then scales that average by
    ''' the window days plus the service days to 1992, weighted by a ratio of contribution rates.
    ''' Each intermediate figure is stored on CAV_CalcoloPensione. Returns -1 when salaries start
    ''' too late.
    ''' </summary>
    Public Function ImpMontanteContributivoFigurativo95(ByVal FlagTipo As Integer, ByVal MesiPensione92 As Integer, ByVal MesiPensione95 As Integer, ByVal DataOpzione As Date, ByVal DataInizioCarriera As Date, ByVal Stato As Integer) As Decimal
        Const DataFine95 As Date = #12/31/1995#
        Dim GiorniTotali As Integer
        On Error GoTo gesterr
        Dim MesiMedia As Integer
        Dim Anno As Integer
        Dim GiorniAnno As Integer
        Dim AnniPensione92 As Integer = MesiPensione92 \ 12
        ' The results are first set to ValoreErrato, so a run that stops early leaves that marker
        ' instead of the previous figures.
        CAV_CalcoloPensione.MontanteContributiviFigurativo95 = CAV_CalcoloPensione.ValoreErrato
        CAV_CalcoloPensione.Giornifigurativi9395 = CAV_CalcoloPensione.ValoreErrato
        CAV_CalcoloPensione.ContribuzioneMediaFigurativa95 = CAV_CalcoloPensione.ValoreErrato
        CAV_CalcoloPensione.GiorniServizioFine92 = CAV_CalcoloPensione.ValoreErrato
        CAV_CalcoloPensione.AliquotaMedia92 = CAV_CalcoloPensione.ValoreErrato
        CAV_CalcoloPensione.GiorniTotaliFigurativi = CAV_CalcoloPensione.ValoreErrato
        CAV_CalcoloPensione.AliquotaMediaFinale = CAV_CalcoloPensione.ValoreErrato
        ' The window is 120 months for FlagTipo 1, 18 months with 15 or more years of service by
        ' 1992, and 36 otherwise. 18 months start it on 01/07/1994, 36 months on 01/01/1993.
        If FlagTipo = 1 Then
            MesiMedia = 120
        ElseIf Not AnniPensione92 < 15 Then
            MesiMedia = 18
        Else
            MesiMedia = 36
        End If
        Dim GiorniMedia As Integer = MesiMedia * 30
        Dim DataInizioMedia As Date = DateAdd("m", -MesiMedia, DataFine95.AddDays(1))
        ' The window must start after the first salary month on file; otherwise the montante
        ' cannot be built.
        If Not DataInizioMedia > DateSerial(DsCalcoli.ImportiStipendiMensili.Rows(0).Item("Anno"), DsCalcoli.ImportiStipendiMensili.Rows(0).Item("Mese"), 1) Then
            MsgBox("Data Inizio Stipendi troppo recente - Non è stato calcolato il montante figurativo", MsgBoxStyle.Critical, "Calcolo montante contributivo")
            Return -1
        End If
        Dim AnnoInizio As Integer = Year(DataInizioMedia)
        Dim MeseInizio As Integer = Month(DataInizioMedia)
        Dim AnnoCorrente As Integer = AnnoInizio
        Dim MeseCorrente As Integer = MeseInizio
        Dim MontantePrecedente As Decimal
        MontantePrecedente = 0
        Dim MontanteCorrente As Decimal
        MontanteCorrente = 0
        Do While AnnoCorrente <= DataFine95.Year
            Dim DataCorrente As Date = DateSerial(AnnoCorrente, 1, 1)
            Dim DataFineAnno As Date = DateSerial(AnnoCorrente, 12, 31)
            Dim StringaData As String = "Anno = " & AnnoCorrente
            If AnnoCorrente = DataInizioMedia.Year Then
                DataCorrente = DataInizioMedia
                StringaData = "Anno = " & AnnoCorrente & " and mese >= " & DataCorrente.Month
            ElseIf AnnoCorrente = DataFine95.Year Then
                DataFineAnno = DataFine95
                StringaData = "Anno = " & AnnoCorrente & "  and Mese <= " & DataFineAnno.Month
            ElseIf AnnoCorrente > DataFine95.Year Then
                Exit Do
            End If
            Dim MontanteRivalutato As Decimal = 0
            Dim RigaMontante As DataRow = DsPensione.MontanteContriButivoFigurativo95.NewRow
            Dim ImpRetribuzione As Decimal = DsCalcoli.ImportiStipendiMensili.Compute("Sum(Totale)", StringaData)
            RigaMontante("Anno") = AnnoCorrente
            RigaMontante("ImpRetrAnnoCorrente") = ImpRetribuzione
            ' Counts days from the current month's first day to 1 January of the next year (day 32
            ' of December rolls over), then cuts them to whole 30-day months: from July 1994, 184
            ' days become 180.
            GiorniAnno = DateDiff("d", DateSerial(AnnoCorrente, MeseCorrente, 1), DateSerial(AnnoCorrente, 12, 32))
            If GiorniAnno < 0 Then
                GiorniAnno = 0
            Else
                GiorniAnno = GiorniAnno \ 30 * 30
                MeseInizio = 1
                AnnoInizio = AnnoCorrente + 1
            End If
            RigaMontante("NumeroGiorni") = GiorniAnno
            Dim PIL As Single = PILIndice(AnnoCorrente)
            Dim Aliquota As Single = AliquotaContribuzione(AnnoCorrente, "LavDip_Statali")
            RigaMontante("PIL") = PIL
            RigaMontante("AliquotaContribuzione") = Aliquota
            RigaMontante("MontanteAnniPrecedenti") = MontanteCorrente
            If PIL <> 0 Then
                MontanteRivalutato = MontantePrecedente * PIL
            Else
                MontanteRivalutato = MontantePrecedente
            End If
            RigaMontante("MontanteContrRivalutato") = MontanteRivalutato
            ' Each year's contribution is the year's salary total times its days times the rate.
            ' The running montante is revalued by PIL only when PIL is not 0.
            Dim MontanteAnno As Decimal = (GiorniAnno * ImpRetribuzione) * Aliquota / 100
            RigaMontante("MontanteContrAnnoCorrente") = MontanteAnno
            MontanteCorrente = MontanteAnno + MontanteRivalutato
            RigaMontante("MontanteCompRivalutato") = MontanteCorrente
            MontantePrecedente = MontanteCorrente
            GiorniTotali = GiorniTotali + GiorniAnno
            DsPensione.MontanteContriButivoFigurativo95.Rows.Add(RigaMontante)
            AnnoCorrente = AnnoCorrente + 1
            MeseCorrente = 1
            If AnnoCorrente > 1995 Then
                Exit Do
            End If
        Loop
        ' Dividing by the total days gives the average contribution per day.
        MontanteCorrente = MontanteCorrente / GiorniTotali
        Dim AnnoOpzione As Integer = Year(DataOpzione)
        AnnoInizio = AnnoOpzione - 9
        Dim SommaAliquote As Single = 0
        ' AliquotaMediaFinale averages the rates of the ten years ending in the option year.
        ' AliquotaMedia92 averages the rates over the service years up to 1992, counted back from
        ' 1992.
        For Anno = AnnoInizio To AnnoOpzione
            Dim AliquotaAnno As Single = AliquotaContribuzione(Anno, "LavDip_Statali")
            SommaAliquote += AliquotaAnno
        Next
        Dim AliquotaMediaFinale As Single = SommaAliquote / 10
        AnnoInizio = 1993 - AnniPensione92
        Dim AnnoFine As Integer = 1992
        SommaAliquote = 0
        For Anno = AnnoInizio To AnnoFine
            Dim AliquotaAnno As Single = AliquotaContribuzione(Anno, "LavDip_Statali")
            SommaAliquote += AliquotaAnno
        Next
        Dim AliquotaMedia92 As Single = SommaAliquote / (1 + AnnoFine - AnnoInizio)
        Dim GiorniFigurativi As Integer = MesiMedia * 30
        Dim GiorniServizio92 As Integer = MesiPensione92 * 30
        Dim ContribuzioneMedia As Decimal = MontanteCorrente
        ' With 18 window months (540 days), 240 service months (7200 days) and average rates of 30
        ' and 33: (540 + 30/33 × 7200) / 360 ≈ 19.68 times the daily average.
        MontanteCorrente = MontanteCorrente * (GiorniFigurativi + AliquotaMedia92 / AliquotaMediaFinale * GiorniServizio92) / 360
        CAV_CalcoloPensione.MontanteContributiviFigurativo95 = MontanteCorrente
        CAV_CalcoloPensione.Giornifigurativi9395 = GiorniFigurativi
        CAV_CalcoloPensione.ContribuzioneMediaFigurativa95 = ContribuzioneMedia
        CAV_CalcoloPensione.GiorniServizioFine92 = GiorniServizio92
        CAV_CalcoloPensione.AliquotaMedia92 = AliquotaMedia92
        CAV_CalcoloPensione.GiorniTotaliFigurativi = GiorniTotali
        CAV_CalcoloPensione.AliquotaMediaFinale = AliquotaMediaFinale
        ImpMontanteContributivoFigurativo95 = MontanteCorrente
        Exit Function
' Errors are shown, and execution resumes at the next statement.
gesterr:
        ShowError()
        Resume Next
    End Function

    ''' <summary>
    ''' Same yearly montante build as ImpMontanteContributivo, but it appends to
    ''' DsPensione.MontanteContributivo without clearing it and has no start-before-cessation check.
    ''' When the start year is after the cessation year the loop does not run, and Montanteiniziale,
    ''' floored at 0, is returned.
    ''' </summary>
    Public Function ImpMontanteContributivoRuolo(ByVal DataInizioContributivo As Date, ByVal DataCessazione As Date, ByVal Montanteiniziale As Decimal, Optional ByVal Stato As Integer = 0) As Decimal
        On Error GoTo gesterr
        Dim MeseInizio As Integer = DataInizioContributivo.Month
        Dim AnnoCessazione As Integer = DatiAnagrafe.DataCessazioneLavoro.Year
        Dim Indice As Integer = 0
        Dim DataInizio As Date = DataInizioContributivo
        Dim DataFine As Date = DataCessazione
        Dim AnnoCorrente As Integer = DataInizio.Year
        Dim Perc18 As Single = 0
        If DatiAnagrafe.Flag18_Contributivo Then
            Perc18 = 0.18
        End If
        Dim Montante As Decimal = Montanteiniziale
        If Montante < 0 Then
            Montante = 0
        End If
        Do While AnnoCorrente <= DataFine.Year
            Dim DataCorrente As Date = DateSerial(AnnoCorrente, 1, 1)
            Dim DataFineAnno As Date = DateSerial(AnnoCorrente, 12, 31)
            Dim StringaData As String = "Anno = " & AnnoCorrente
            If AnnoCorrente = DataInizio.Year Then
                DataCorrente = DataInizio
                StringaData = "Anno = " & AnnoCorrente & " and mese >= " & DataCorrente.Month
            ElseIf AnnoCorrente = DataFine.Year Then
                DataFineAnno = DataFine
                StringaData = "Anno = " & AnnoCorrente & "  and Mese <= " & DataFineAnno.Month
            ElseIf AnnoCorrente > DataFine.Year Then
                Exit Do
            End If
            Dim MontanteRivalutato As Decimal
            MontanteRivalutato = 0
            Dim RigaMontante As DataRow = DsPensione.MontanteContributivo.NewRow
            Dim StipendioEffettivo As Decimal = DsCalcoli.ImportiStipendiMensili.Compute("Sum(StipendioEffettivo)", StringaData)
            Dim ContingenzaEffettiva As Decimal = DsCalcoli.ImportiStipendiMensili.Compute("Sum(ContingenzaEffettiva)", StringaData)
            Dim MaggioreEffettivo As Decimal = DsCalcoli.ImportiStipendiMensili.Compute("Sum(MaggioreEffettivo)", StringaData)
            Dim Stipendio As Decimal = DsCalcoli.ImportiStipendiMensili.Compute("Sum(Stipendio)", StringaData)
            Dim Contingenza As Decimal = DsCalcoli.ImportiStipendiMensili.Compute("Sum(Contingenza)", StringaData)
            Dim Maggiore As Decimal = DsCalcoli.ImportiStipendiMensili.Compute("Sum(Maggiore)", StringaData)
            Dim ImpRetribuzione As Decimal = Stipendio + Contingenza
            Dim ImpPerc18 As Decimal = Maggiore
            If DatiAnagrafe.CkPartTimeP Then
                ImpRetribuzione = StipendioEffettivo + ContingenzaEffettiva
                ImpPerc18 = MaggioreEffettivo
            End If
            Dim RigheMese As DataRow() = DsCalcoli.ImportiStipendiMensili.Select(StringaData)
            RigaMontante("Indice") = Indice
            RigaMontante("Anno") = AnnoCorrente
            RigaMontante("Mesi") = RigheMese.Length
            RigaMontante("MontanteAnniprecedenti") = Montante
            RigaMontante("ImpRetrAnnoCorrente") = ImpRetribuzione
            RigaMontante("ImpPerc18") = ImpPerc18
            RigaMontante("ImpRetrAnnoCorrenteCon18") = ImpRetribuzione + ImpPerc18
            Dim PIL As Single = PILIndice(AnnoCorrente)
            Dim Aliquota As Single = AliquotaContribuzione(AnnoCorrente, "LavDip_Statali")
            RigaMontante("PIL") = PIL
            RigaMontante("AliquotaContribuzione") = Aliquota
            MontanteRivalutato = Montante * PIL
            RigaMontante("MontanteContrRivalutato") = MontanteRivalutato
            Dim MontanteAnno As Decimal = ImpRetribuzione * Aliquota / 100
            RigaMontante("MontanteContrAnnoCorrente") = MontanteAnno
            Dim MontanteComplessivo As Decimal = MontanteAnno + MontanteRivalutato
            RigaMontante("MontanteCompRivalutato") = MontanteComplessivo
            DsPensione.MontanteContributivo.Rows.Add(RigaMontante)
            Montante = MontanteComplessivo
            AnnoCorrente = AnnoCorrente + 1
            Indice = Indice + 1
        Loop
        Return Montante
' Errors show a message and the function returns 0.
gesterr:
        ShowError()
        Stato = -1
        ImpMontanteContributivoRuolo = 0
    End Function

    ''' <summary>
    ''' Picks the preruolo source. ImpMontantePreruoloDaDataFigurativa is used when the flag is set
    ''' and preruolo rows exist; otherwise ImpMontantePreruoloDaPreruolo is used, which returns -1
    ''' for an empty table. An error in either shows a message and gives -1.
    ''' </summary>
    Public Function ImpMontanteContributivoPreruolo(ByVal Montanteiniziale As Decimal) As Decimal
        On Error GoTo gesterr
        Dim Montante As Decimal = Montanteiniziale
        If FlagUsaDatiTabellaServiziPreruolo And DsRiepilogoStipendi.ImpStipMensPreruolo.Rows.Count > 0 Then
            Return ImpMontantePreruoloDaDataFigurativa(Montanteiniziale)
        End If
        Return ImpMontantePreruoloDaPreruolo(Montanteiniziale)
gesterr:
        ShowError()
        Return -1
    End Function

    ''' <summary>
    ''' Accumulates the preruolo montante year by year, from the earliest preruolo year (not before
    ''' 1996) to the latest, appending rows to DsPensione.MontanteContributivoPreruolo. The table's
    ''' default view is re-sorted twice and stays sorted by year and month afterwards.
    ''' </summary>
    Private Function ImpMontantePreruoloDaDataFigurativa(ByVal Montanteiniziale As Decimal) As Decimal
        Dim Montante As Decimal = Montanteiniziale
        DsRiepilogoStipendi.ImpStipMensPreruolo.DefaultView.Sort = "Anno Desc"
        Dim AnnoFinale As Integer = DsRiepilogoStipendi.ImpStipMensPreruolo.DefaultView(0).Item("Anno")
        DsRiepilogoStipendi.ImpStipMensPreruolo.DefaultView.Sort = "Anno Asc , Mese Asc"
        Dim AnnoIniziale As Integer = DsRiepilogoStipendi.ImpStipMensPreruolo.DefaultView(0).Item("Anno")
        Dim MeseIniziale As Integer = DsRiepilogoStipendi.ImpStipMensPreruolo.DefaultView(0).Item("Mese")
        If AnnoIniziale < 1996 Then
            AnnoIniziale = 1996
            MeseIniziale = 1
        End If
        Dim AnnoCorrente As Integer = AnnoIniziale
        Dim Perc18 As Single = 0
        If DatiAnagrafe.Flag18_Contributivo Then Perc18 = 0.18
        Dim Indice As Integer = 0
        Do While AnnoCorrente <= AnnoFinale
            Dim StringaData As String = "Anno = " & AnnoCorrente
            Dim MontanteRivalutato As Decimal
            MontanteRivalutato = 0
            Dim RigaMontante As DataRow = DsPensione.MontanteContributivoPreruolo.NewRow
            Dim StipendioEffettivo As Decimal = DsRiepilogoStipendi.ImpStipMensPreruolo.Compute("Sum(StipendioEffettivo)", StringaData)
            Dim ContingenzaEffettiva As Decimal = DsRiepilogoStipendi.ImpStipMensPreruolo.Compute("Sum(ContingenzaEffettiva)", StringaData)
            Dim CompensiAggiuntivi As Decimal = DsRiepilogoStipendi.ImpStipMensPreruolo.Compute("Sum(CompensiAggiuntiviEffettivi)", StringaData)
            Dim Imp18 As Decimal = (StipendioEffettivo + ContingenzaEffettiva) * 0.18
            Dim Stipendio As Decimal = DsRiepilogoStipendi.ImpStipMensPreruolo.Compute("Sum(Stipendio)", StringaData)
            Dim Contingenza As Decimal = DsRiepilogoStipendi.ImpStipMensPreruolo.Compute("Sum(Contingenza)", StringaData)
            Dim Maggiore As Decimal = DsRiepilogoStipendi.ImpStipMensPreruolo.Compute("Sum(Maggiore)", StringaData)
            Dim ImpRetribuzione As Decimal = StipendioEffettivo + ContingenzaEffettiva
            Dim ImpPerc18 As Decimal = Imp18
            Dim RigheMese As DataRow() = DsRiepilogoStipendi.ImpStipMensPreruolo.Select(StringaData)
            RigaMontante("Indice") = Indice
            RigaMontante("Anno") = AnnoCorrente
            RigaMontante("Mesi") = RigheMese.Length
            RigaMontante("MontanteAnniprecedenti") = Montante
            RigaMontante("ImpRetrAnnoCorrente") = ImpRetribuzione
            RigaMontante("ImpPerc18") = ImpPerc18
            RigaMontante("ImpRetrAnnoCorrenteCon18") = ImpRetribuzione + ImpPerc18
            Dim PIL As Single = PILIndice(AnnoCorrente)
            Dim Aliquota As Single = AliquotaContribuzione(AnnoCorrente, "LavDip_Statali")
            RigaMontante("PIL") = PIL
            RigaMontante("AliquotaContribuzione") = Aliquota
            MontanteRivalutato = Montante * PIL
            RigaMontante("MontanteContrRivalutato") = MontanteRivalutato
            ' The taxable base adds 18% of effective salary plus contingenza: 20000 becomes 23600,
            ' which at a 33% rate gives 7788. That amount is added to the montante revalued by
            ' PIL.
            Dim MontanteAnno As Decimal = (ImpRetribuzione + Imp18) * Aliquota / 100
            RigaMontante("MontanteContrAnnoCorrente") = MontanteAnno
            Dim MontanteComplessivo As Decimal = MontanteAnno + MontanteRivalutato
            RigaMontante("MontanteCompRivalutato") = MontanteComplessivo
            DsPensione.MontanteContributivoPreruolo.Rows.Add(RigaMontante)
            Montante = MontanteComplessivo
            AnnoCorrente = AnnoCorrente + 1
            Indice = Indice + 1
        Loop
        Return Montante
    End Function

    ''' <summary>
    ''' Same yearly build as ImpMontantePreruoloDaDataFigurativa, but inside a Try: an error is
    ''' reported and the montante reached so far is returned. An empty preruolo table returns -1,
    ''' which the caller turns into 0.
    ''' </summary>
    Private Function ImpMontantePreruoloDaPreruolo(ByVal Montanteiniziale As Decimal) As Decimal
        Dim Montante As Decimal = Montanteiniziale
        If DsRiepilogoStipendi.ImpStipMensPreruolo.Rows.Count = 0 Then
            MsgBar("Nessun importo mensile preruolo in memoria", 0)
            Return -1
        End If
        Try
            DsRiepilogoStipendi.ImpStipMensPreruolo.DefaultView.Sort = "Anno Desc"
            Dim AnnoFinale As Integer = DsRiepilogoStipendi.ImpStipMensPreruolo.DefaultView(0).Item("Anno")
            DsRiepilogoStipendi.ImpStipMensPreruolo.DefaultView.Sort = "Anno Asc , Mese Asc"
            Dim AnnoIniziale As Integer = DsRiepilogoStipendi.ImpStipMensPreruolo.DefaultView(0).Item("Anno")
            Dim MeseIniziale As Integer = DsRiepilogoStipendi.ImpStipMensPreruolo.DefaultView(0).Item("Mese")
            If AnnoIniziale < 1996 Then
                AnnoIniziale = 1996
                MeseIniziale = 1
            End If
            Dim AnnoCorrente As Integer = AnnoIniziale
            Dim Perc18 As Single = 0
            If DatiAnagrafe.Flag18_Contributivo Then Perc18 = 0.18
            Dim Indice As Integer = 0
            Do While AnnoCorrente <= AnnoFinale
                Dim StringaData As String = "Anno = " & AnnoCorrente
                Dim MontanteRivalutato As Decimal
                MontanteRivalutato = 0
                Dim RigaMontante As DataRow = DsPensione.MontanteContributivoPreruolo.NewRow
                Dim StipendioEffettivo As Decimal = DsRiepilogoStipendi.ImpStipMensPreruolo.Compute("Sum(StipendioEffettivo)", StringaData)
                Dim ContingenzaEffettiva As Decimal = DsRiepilogoStipendi.ImpStipMensPreruolo.Compute("Sum(ContingenzaEffettiva)", StringaData)
                Dim CompensoAggiuntivo As Decimal = DsRiepilogoStipendi.ImpStipMensPreruolo.Compute("Sum(CompensoAggiuntivoEffettivo)", StringaData)
                Dim Imp18 As Decimal = (StipendioEffettivo + ContingenzaEffettiva) * 0.18
                Dim Stipendio As Decimal = DsRiepilogoStipendi.ImpStipMensPreruolo.Compute("Sum(Stipendio)", StringaData)
                Dim Contingenza As Decimal = DsRiepilogoStipendi.ImpStipMensPreruolo.Compute("Sum(Contingenza)", StringaData)
                Dim Maggiore As Decimal = DsRiepilogoStipendi.ImpStipMensPreruolo.Compute("Sum(Maggiore)", StringaData)
                Dim ImpRetribuzione As Decimal = StipendioEffettivo + ContingenzaEffettiva
                Dim ImpPerc18 As Decimal = Imp18
                Dim RigheMese As DataRow() = DsRiepilogoStipendi.ImpStipMensPreruolo.Select(StringaData)
                RigaMontante("Indice") = Indice
                RigaMontante("Anno") = AnnoCorrente
                RigaMontante("Mesi") = RigheMese.Length
                RigaMontante("MontanteAnniprecedenti") = Montante
                RigaMontante("ImpRetrAnnoCorrente") = ImpRetribuzione
                RigaMontante("ImpPerc18") = ImpPerc18
                RigaMontante("ImpRetrAnnoCorrenteCon18") = ImpRetribuzione + ImpPerc18
                Dim PIL As Single = PILIndice(AnnoCorrente)
                Dim Aliquota As Single = AliquotaContribuzione(AnnoCorrente, "LavDip_Statali")
                RigaMontante("PIL") = PIL
                RigaMontante("AliquotaContribuzione") = Aliquota
                MontanteRivalutato = Montante * PIL
                RigaMontante("MontanteContrRivalutato") = MontanteRivalutato
                Dim MontanteAnno As Decimal = (ImpRetribuzione + Imp18) * Aliquota / 100
                RigaMontante("MontanteContrAnnoCorrente") = MontanteAnno
                Dim MontanteComplessivo As Decimal = MontanteAnno + MontanteRivalutato
                RigaMontante("MontanteCompRivalutato") = MontanteComplessivo
                DsPensione.MontanteContributivoPreruolo.Rows.Add(RigaMontante)
                Montante = MontanteComplessivo
                AnnoCorrente = AnnoCorrente + 1
                Indice = Indice + 1
            Loop
        Catch ex As Exception
            MostraErrore(ex, "00", "ImpMontantePreruoloDaPreruolo")
        End Try
        Return Montante
    End Function

    ''' <summary>
    ''' Theoretical contribution over the 60 months before DataFinale. Each calendar year counts its
    ''' months times 30 days times 0.33 times the average, and the sum is divided by 1800, the days
    ''' in 60 months. Ending on 30/06/2010 counts 7 + 48 + 6 = 61 months, so an average of 2000
    ''' gives 61 × 30 × 0.33 × 2000 / 1800 = 671.
    ''' </summary>
    Public Function ImpMontanteContributivoFigurativoInabilita(ByRef DataFinale As Date, ByRef RetribuzioneMedia As Decimal) As Decimal
        Dim Coefficiente As Single = 0.33
        Dim DataInizio As Date = DataFinale.AddMonths(-60)
        Dim Anno As Integer = DataInizio.Year
        Dim Mese As Integer = DataInizio.Month
        Dim DataFineAnno As Date = DateSerial(Anno, 12, 31)
        Dim ContribuzioneTotale As Decimal
        ContribuzioneTotale = 0
        Do
            Dim MesiAnno As Integer = DateDiff(DateInterval.Month, DataInizio, DataFineAnno) + 1
            Dim ContribuzioneTeorica As Decimal = Math.Round(MesiAnno * 30 * Coefficiente * RetribuzioneMedia, 2)
            ContribuzioneTotale = ContribuzioneTotale + ContribuzioneTeorica
            Dim RigaInabilita As DataRow = DsPensione.MontanteContributivoFigurativoInabilita.NewRow
            RigaInabilita("Annorif") = Anno
            RigaInabilita("RetribuzioneMedia") = RetribuzioneMedia
            RigaInabilita("indice") = Coefficiente
            RigaInabilita("GiorniRiferimento") = MesiAnno * 30
            RigaInabilita("ContribuzioneTeorica") = ContribuzioneTeorica
            DsPensione.MontanteContributivoFigurativoInabilita.Rows.Add(RigaInabilita)
            ' The last year's end is capped at DataFinale, so it equals DataFinale and ends the
            ' loop.
            If DataFineAnno = DataFinale Then
                Exit Do
            End If
            Anno = Anno + 1
            DataInizio = DateSerial(Anno, 1, 1)
            DataFineAnno = DateSerial(Anno, 12, 31)
            If DataFineAnno > DataFinale Then DataFineAnno = DataFinale
        Loop
        Return Math.Round(ContribuzioneTotale / 1800, 2)
    End Function

    ''' <summary>
    ''' Quota A from the cessation month's salary. A negative percentage or a missing month gives
    ''' -1000, and zero gives 0. The non-contingenza part gets 18% more: Totale 2500 and Contingenza
    ''' 500 give 24000 × 1.18 + 6000 = 34320, returned through Stipendio_QuotaA, and 40% of it is
    ''' 13728.
    ''' </summary>
    Friend Function ImpPensQuotaA(ByVal DataCessazione As Date, ByVal PercQuotaA As Single, ByRef Stipendio_QuotaA As Decimal) As Decimal
        If PercQuotaA < 0 Then
            Return -1000
        ElseIf PercQuotaA = 0 Then
            Return 0
        End If
        Dim StringaMese As String = "Anno = " & DataCessazione.Year & " and mese =" & DataCessazione.Month
        Dim Righe As DataRow() = DsCalcoli.ImportiStipendiMensili.Select(StringaMese)
        If Righe.Length = 0 Then
            Return -1000
        End If
        Dim StipendioAnno As Decimal = Righe(0).Item("Totale") * 12
        Dim Contingenza As Decimal = Righe(0).Item("Contingenza") * 12
        Dim StipendioBase As Decimal = StipendioAnno - Contingenza
        If DataCessazione < #12/31/1995# Then StipendioBase = StipendioAnno - Contingenza
        Stipendio_QuotaA = Math.Round(StipendioBase * 1.18 + Contingenza, 2)
        Return Math.Round((StipendioBase * 1.18 + Contingenza) * PercQuotaA / 100, 2)
    End Function

    ''' <summary>
    ''' Quota B from the average salary, with -1000 for a negative percentage and 0 for zero. When
    ''' the retributive period ends after 1995 it also returns, by reference, the amounts for the
    ''' three percentage differences. _MesiDal92 is a copy, so the cap applied by ImpStipendioMedio
    ''' stays local.
    ''' </summary>
    Friend Function ImpPensQuotaB(ByVal DataInizialeMedio As Date, ByVal DataCessazione As Date, ByVal DataFineRetributivo As Date, ByVal TipoCalcoloPensione As String, ByVal PercQuotaB As Single, ByVal DiffPercPensFinRet_92 As Single, ByVal DiffPercDataPens As Single, ByVal DiffPercPensTotRetFin_2011 As Single, ByRef ImportoPensQuotaBFine2011 As Decimal, ByRef ImportoPensQuotaBDatapens As Decimal, ByRef ImportoPensQuotaB1 As Decimal, ByVal _MesiDal92 As Integer) As Decimal
        Dim ContingenzaFinale As Decimal
        If PercQuotaB < 0 Then
            Return -1000
        ElseIf PercQuotaB = 0 Then
            Return 0
        End If
        Dim Stato As Integer = 0
        Dim StipendioMedio As Decimal = ImpStipendioMedio(DataCessazione, TipoCalcoloPensione, _MesiDal92, DataInizialeMedio, ContingenzaFinale, Stato)
        If DataCessazione < #12/31/2001# Then StipendioMedio = StipendioMedio * 1936.27
        If DataFineRetributivo > #12/31/1995# Then
            ImportoPensQuotaBFine2011 = Math.Round(StipendioMedio * 1.0 * DiffPercPensFinRet_92 / 100, 2)
            ImportoPensQuotaBDatapens = Math.Round(StipendioMedio * 1.0 * DiffPercDataPens / 100, 2)
            ImportoPensQuotaB1 = Math.Round(StipendioMedio * 1.0 * DiffPercPensTotRetFin_2011 / 100, 2)
        End If
        Return Math.Round(StipendioMedio * 1.0 * PercQuotaB / 100, 2)
    End Function

    Friend Function ImpPensQuotaC() As Decimal
        Return -1
    End Function

    ''' <summary>
    ''' Counts the service useful for the buonuscita. It takes the economic entry date to DataFine
    ''' on a 360-day year, adds the buonuscita days of TabellaDatiPensione entries 2 up to the final
    ''' index for DataFine, and splits the total. Outputs are zeroed first, and a DataFine outside
    ''' the entry-to-cessation range returns False.
    ''' </summary>
    Public Function EldazaMesiUtiliBuonuscita(ByVal TabellaDatiPensione As VBStrutture.TipoTabellaDatiPensione(), ByVal DataInizio As Date, ByVal DataFine As Date, ByRef GiorniUtili As Integer, ByRef MesiUtili As Integer, ByRef AnniUtili As Integer, ByRef MesiArrot As Integer, Optional ByRef Stato As Integer = 0) As Boolean
        Stato = -1
        GiorniUtili = 0
        MesiUtili = 0
        AnniUtili = 0
        MesiArrot = 0
        Dim DataCessazione As Date
        Dim DataImmissione As Date
        ' The cessation limit is DataCalcoloTFS when TipoCalcoloTFS_TFR is 1, and the end of work
        ' otherwise.
        If DatiAnagrafe.TipoCalcoloTFS_TFR = 1 Then
            DataCessazione = DatiAnagrafe.DataCalcoloTFS
        Else
            DataCessazione = DatiAnagrafe.DataCessazioneLavoro
        End If
        If IsDate(DatiAnagrafe.DataImmissioneEconomica) Then DataImmissione = DatiAnagrafe.DataImmissioneEconomica
        If DataFine < DataImmissione Then
            MsgBar("la data di fine periodo è precedente alla immissione in ruolo", 0)
            Return False
        ElseIf DataFine > DataCessazione Then
            MsgBar("la data di fine periodo è successiva all cessazione dal servizio", 0)
            Return False
        End If
        Dim Anni As Integer = 0
        Dim Mesi As Integer = 0
        Dim Giorni As Integer = 0
        Dim GiorniTotali As Integer = 0
        Dim IndiceFinale As Integer = 0
        CalcDiffDate(DataImmissione, DataFine, Anni, Mesi, Giorni, Stato)
        GiorniTotali = Anni * 360 + Mesi * 30 + Giorni
        VbClassiPensione.TrovaIndiceFinale(IndiceFinale, DataFine)
        For Indice As Integer = 2 To IndiceFinale
            GiorniTotali = GiorniTotali + TabellaDatiPensione(Indice).GiorniTotaliBuonuscita()
        Next
        DividiGiorni(GiorniTotali, AnniUtili, MesiUtili, GiorniUtili, Stato)
        MesiArrot = AnniUtili * 12 + MesiUtili
        ' More than 15 leftover days round up: 10 years 3 months 20 days give 123 + 1 = 124
        ' months.
        If GiorniUtili > 15 Then MesiArrot = MesiArrot + 1
        Return True
    End Function

    ''' <summary>
    ''' Returns 65 for any date.
    ''' </summary>
    Friend Function EldazaAnniPensioneVecchiaiaUomini(ByVal DataPensione As Date) As Integer
        EldazaAnniPensioneVecchiaiaUomini = 0
        Dim DataRiferimento As Date = DataPensione
        EldazaAnniPensioneVecchiaiaUomini = 65
    End Function

    ''' <summary>
    ''' Returns 0 whatever the inputs.
    ''' </summary>
    Public Function ELDAZAPercRidFornero(ByVal MesiPensione As Integer, ByVal Etautente As Integer, ByVal DataPensionamento As Date, ByVal FlagTipoCalcolo As Integer) As Integer
        Return 0
    End Function

    Private Sub EldazaConfrontoStipendi()
        ' Questa procedure esamina tutti gli stipendi, anno per anno
        ' Nella tabella DsRiepilogoStipendi dovrebbero trovarsi gli stessi stipendi che
        ' sono stati presi, dall'applicazione Stipendi, in stampa mensile
        For Each rigaStipendi As DataRow In DsRiepilogoStipendi.ImportiStipendiMensili.Rows
            Dim AnnoRiga As Integer = rigaStipendi.Item("Anno")
            Dim MeseRiga As Integer = rigaStipendi.Item("Mese")
            Dim TotaleMese As Decimal = rigaStipendi.Item("Totale")
            Dim TotaleAnnoRiga As Decimal = rigaStipendi.Item("Stipendio") * 12
            ' Each month of DsRiepilogoStipendi is looked up in DsCalcoli by year and month.
            ' Monthly totals that differ by more than 0.1 are detected, and each missing month
            ' shows a message box.
            Dim StringaRicerca As String = "Anno ='" & AnnoRiga & "' and mese = '" & MeseRiga & "'"
            Dim RigheTrovate As DataRow() = DsCalcoli.ImportiStipendiMensili.Select(StringaRicerca)

            If RigheTrovate.Length > 0 Then
                ' Importi totali del calcolo
                Dim _TotaleMese As Decimal = RigheTrovate(0).Item("Totale")
                Dim TotaleAnno As Decimal = RigheTrovate(0).Item("Stipendio") * 12
                Dim _Differenza As Single = Math.Abs(TotaleMese - _TotaleMese)
                If _Differenza > 0.1 Then
                    ' Evidenzia la differenza
                    Dim Appoggio As Integer = 0
                End If
            Else
                MsgBox("Riga non trovate", MsgBoxStyle.Critical, "Attenzione")
            End If
        Next
    End Sub


End Module
