''' <summary>
''' Works out where an employee's seniority places them in the salary tables of the Stipendi
''' dataset, and builds reclassification rows for the 1996 class scheme and for the move from
''' mansione 3 to a new mansione at 1 September 2000. Seniority comes in as day or month counts,
''' with 30-day months and 360-day years, and preruolo days beyond 1440 count only two thirds unless
''' the recovery threshold of the mansione is reached. FasciaStipendio and ClasseStipendioGiorni
''' turn day counts into a band or class, and CalcolaPosizStipGiorni combines the legal and total
''' counts. EldazaInquadramento96 and InquadramentoDSGA chain these lookups with pay amounts to fill
''' a DataRow, and CalcolaPosizStipGiorni leaves its RowFilter and Sort set on the shared Stipendi
''' DefaultView.
''' </summary>
Module VbInquadramenti
    ''' <summary>
    ''' Typed dataset shared by the module; InquadramentoDSGA appends each finished row to its
    ''' InquadroDSGA table and accepts changes at once.
    ''' </summary>
    Friend DsInquadramenti As New DtsInquadramenti
    ''' <summary>
    ''' Created when the module initializes, by adding a table named Inquadro96 to DsArcPensDip;
    ''' DataTableCollection.Add throws if that name already exists there. Its columns are defined
    ''' only by EldazaCreaTabellaInquadro96.
    ''' </summary>
    Friend TBInquadro96 As DataTable = DsArcPensDip.Tables.Add("Inquadro96")

    ''' <summary>
    ''' Places a position at DataCalcolo (31/12/1995 or earlier) in the salary bands twice, from
    ''' legal days and from total days, and reports the class as a name followed by "/steps".
    ''' AnnoClasseAssegnata is the band start year from legal days, MesiMancGiur and MesiMancTot the
    ''' months to the next band on each count, DataProssima the earlier change date, and Scatti the
    ''' number of Stipendi rows between the two bands. On any of the three validation failures only
    ''' a message is shown, and the out parameters keep their values apart from Scatti, already
    ''' reset to 0.
    ''' </summary>
    Public Sub CalcolaPosizStipGiorni(ByVal DataCalcolo As Date, ByVal GiorniTotali As Integer, ByRef GiorniEconomici As Integer, _
                                      ByVal Mansione As Integer, ByRef AnnoClasseAssegnata As Integer, ByRef ClasseAssegnata As String, Optional ByRef Scatti As Integer = 0, _
                                      Optional ByRef MesiMancTot As Integer = 0, Optional ByRef MesiMancGiur As Integer = 0, Optional ByRef DataProssima As Date = Nothing, Optional ByVal Stato As Integer = 0)
        Dim AnnoClasse As Integer
        Dim AnnoPrimoMob As Integer
        Dim MesePrimoMob As Integer
        Dim AnnoMob As Integer
        Dim MeseMob As Integer
        Dim GiorniPreruolo As Integer
        Dim impoTot As Integer
        Dim impoda As Integer
        Dim AnnoPrimoMobGiur As Integer
        Dim MesePrimoMobGiur As Integer
        Dim AnnoFasciaPrecGiur As Integer
        Dim AnnoFasciaSuccGiur As Integer
        Dim impoGiur As Date
        Dim DataProssimoGiur As Date
        Dim AnnoClasseTot As Integer
        Dim AnnoPrimoMobTot As Integer
        Dim AnnoFasciaSuccTot As Integer
        Dim DataProssimoTot As Date
        Dim FilrSt As String
        Dim SelLiv As Integer
        Dim selAnno As Integer
        Dim selAnnoTot As Integer

        Stato = -1
        Scatti = 0
        If DataCalcolo > #12/31/1995# Then
            MsgBar("Attenzione la posizione stipendiale presenta degli errori DataCalcolo > Fine 95", 0)
        ElseIf DataCalcolo < DateValue("01 /01/1980") Then
            MsgBox("La data di conferma in ruolo è precedente al 01/01/1981", MsgBoxStyle.Critical, "Attenzione")
        ElseIf GiorniEconomici > GiorniTotali Then
            MsgBar("Attenzione la posizione stipendiale presenta degli errori", 0)
        Else
            ' Level 31 reads the rows of level 30 in Stipendi, as in FasciaStipendio and
            ' NomeFascia.
            SelLiv = LivelloStipendio(Mansione)
            If SelLiv = 31 Then SelLiv = 30

            ' Legal (preruolo) days are what remains after the economic-only days: 3000 total and
            ' 400 economic give 2600.
            GiorniPreruolo = GiorniTotali - GiorniEconomici

            ' When those legal days reach the recovery threshold of the mansione, every day counts
            ' as legal, and GiorniEconomici, passed ByRef, is zeroed for the caller as well.
            If GiorniEconomici > 0 Then
                If ControllaAnzianitaGiuridica(Mansione, GiorniTotali - GiorniEconomici, DataCalcolo) Then
                    GiorniPreruolo = GiorniTotali
                    GiorniEconomici = 0
                End If
            End If
            ' DividiGiorni turns each day count into the whole years and months that the
            ' missing-months formulas below subtract from band start years.
            DividiGiorni(GiorniTotali, AnnoPrimoMob, MesePrimoMob, impoTot, Stato)
            DividiGiorni(GiorniPreruolo, AnnoPrimoMobGiur, MesePrimoMobGiur, impoda, Stato)
            DividiGiorni(GiorniEconomici, AnnoMob, MeseMob, impoda, Stato)
            'calcolo i mesi mancanti Anno giuridico
            FasciaStipendio(DataCalcolo, Mansione, GiorniPreruolo, AnnoClasse, AnnoFasciaPrecGiur, AnnoFasciaSuccGiur, Stato, ClasseAssegnata, impoGiur)
            AnnoClasseAssegnata = AnnoClasse
            ' Months to the next band: with the next band at year 9 and a legal split of 7 years 4
            ' months, (9 - 7) * 12 - 4 = 20, so the change falls 20 months after DataCalcolo.
            MesiMancGiur = ((AnnoFasciaSuccGiur - AnnoPrimoMobGiur) * 12) - MesePrimoMobGiur
            DataProssimoGiur = DataCalcolo.AddMonths(MesiMancGiur)

            ' Equal counts mean no economic-only days remain, from the input or because the
            ' threshold zeroed them, so the total position is the legal one and no steps are
            ' added.
            If GiorniPreruolo = GiorniTotali Then
                ClasseAssegnata = ClasseAssegnata.ToString & "/0"
                MesiMancTot = MesiMancGiur
                DataProssima = DataProssimoGiur
                AnnoClasseAssegnata = AnnoClasse
                Scatti = 0
                MsgBar("", 0)
            Else
                ' Second lookup on the total days; its next band year, with the split of the total
                ' days, gives MesiMancTot.
                FasciaStipendio(DataCalcolo, Mansione, GiorniTotali, AnnoClasseTot, AnnoPrimoMobTot, AnnoFasciaSuccTot, Stato)
                ' Calcolo mesi Mancanti Anno Totali

                MesiMancTot = ((AnnoFasciaSuccTot - AnnoPrimoMob) * 12) - MesePrimoMob
                DataProssimoGiur = DataCalcolo.AddMonths(MesiMancGiur)
                DataProssimoTot = DataCalcolo.AddMonths(MesiMancTot)
                ' The next change is whichever band change comes first; a tie takes the total
                ' date.
                If DataProssimoGiur < DataProssimoTot Then
                    DataProssima = DataProssimoGiur
                Else
                    DataProssima = DataProssimoTot
                End If
                Scatti = 0
                ' The filter pins Stipendi rows to the level and to the contract date found by the
                ' legal lookup, and the Anno sort lets Find locate a band by its start year. Both
                ' settings stay on the shared DefaultView after the call.
                FilrSt = "livello =" & SelLiv & " and datainizio = #" & impoGiur.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
                DsStipendi.Tables("Stipendi").DefaultView.RowFilter = FilrSt
                DsStipendi.Tables("Stipendi").DefaultView.Sort = "Anno"

                ' Find returns the index of the row in the sorted view, or -1 when no row has that
                ' year, so the difference counts rows between the two bands: indexes 1 and 3 give
                ' Scatti 2, appended as "/2".
                selAnno = DsStipendi.Tables("Stipendi").DefaultView.Find(AnnoClasse)
                selAnnoTot = DsStipendi.Tables("Stipendi").DefaultView.Find(AnnoClasseTot)
                Scatti = selAnnoTot - selAnno
                ClasseAssegnata = ClasseAssegnata & "/" & Scatti.ToString.Trim
                Stato = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Class lookup for the 1996 scheme and later: returns the start year of the band reached by
    ''' the seniority, and through ByRef parameters the band end year, the years already spent in
    ''' the band, the months still missing and the band name. Dates before 31/12/1995 return 0 and
    ''' leave every out parameter untouched.
    ''' </summary>
    Public Function ClasseStipendioGiorni(ByVal DataCalcolo As Date, ByVal GiorniTotali As Integer, ByRef Giornieconomici As Integer, _
                                          ByVal CodiceMansione As Integer, ByRef MesiMancanti As Integer, ByRef AnniFattiNellaClasse As Integer, ByRef ClasseSucc As Integer, Optional ByRef NomeClasse As String = "") As Integer
        Dim MesiPrimoMobGiur As Integer
        Dim anniPrimoMobGiur As Integer
        Dim anniPrimoMobGiurEcon As Integer
        Dim AnniMobilitaTot As Integer
        Dim GiorniRuoloEcon As Integer
        Dim DInizio As Integer
        Dim Dfine As Integer

        ClasseStipendioGiorni = 0
        MesiPrimoMobGiur = 0
        If DataCalcolo < #12/31/1995# Then Exit Function
        If DataCalcolo = #12/31/1995# Then
            MesiPrimoMobGiur = 0
        Else
            MesiPrimoMobGiur = DataCalcolo.Month - 1
        End If
        ' anniPrimoMobGiurEcon holds months here, rounded up on a partial month: 3001 days give
        ' 100 months plus 1, so 101.
        anniPrimoMobGiurEcon = GiorniTotali \ 30
        If GiorniTotali Mod 30 > 0 Then anniPrimoMobGiurEcon = anniPrimoMobGiurEcon + 1
        ' Economic days are dropped, with the zero flowing back through ByRef, when the legal
        ' remainder reaches the recovery threshold; otherwise whole months of economic days,
        ' rounded down, come off the total.
        If ControllaAnzianitaGiuridica(CodiceMansione, GiorniTotali - Giornieconomici, DataCalcolo) Then
            Giornieconomici = 0
        Else
        End If
        GiorniRuoloEcon = Giornieconomici \ 30
        AnniMobilitaTot = anniPrimoMobGiurEcon - GiorniRuoloEcon
        ' The remaining months split into whole years and leftover months; the years choose the
        ' band below.
        anniPrimoMobGiur = AnniMobilitaTot \ 12
        AnniMobilitaTot = AnniMobilitaTot Mod 12
        ' calcola il cambio di classe in anni

        If DataCalcolo = #12/31/1995#.AddDays(1) Then
            If AnniMobilitaTot >= 6 Then
                anniPrimoMobGiur = anniPrimoMobGiur + 1
                AnniMobilitaTot = 0
            End If
            AnniMobilitaTot = 0
        Else
        End If
        ' Bands are inclusive year ranges and Dfine is the first year of the next band, with 100
        ' as the end of the last band. A negative year count matches no case, leaving both starts
        ' at 0 and NomeClasse unchanged.
        Select Case anniPrimoMobGiur
            Case 0 To 2
                NomeClasse = "0-2"
                DInizio = 0
                Dfine = 3
            Case 3 To 8
                NomeClasse = "3-8"
                DInizio = 3
                Dfine = 9
            Case 9 To 14
                NomeClasse = "9-14"
                DInizio = 9
                Dfine = 15
            Case 15 To 20
                NomeClasse = "15-20"
                DInizio = 15
                Dfine = 21
            Case 21 To 27
                NomeClasse = "21-27"
                DInizio = 21
                Dfine = 28
            Case 28 To 34
                NomeClasse = "28-34"
                DInizio = 28
                Dfine = 35
            Case Is > 34
                NomeClasse = "da 35"
                DInizio = 35
                Dfine = 100
        End Select
        ClasseSucc = Dfine
        AnniFattiNellaClasse = anniPrimoMobGiur - DInizio
        ' Missing months run from the current position to the next band start: 8 years 0 months in
        ' the 3-8 band gives AnniFattiNellaClasse 5 and 9 * 12 - (8 * 12 + 0) = 12 months.
        ' Negative results are floored to 0.
        MesiMancanti = (Dfine * 12) - ((AnniFattiNellaClasse + DInizio) * 12 + AnniMobilitaTot)
        If MesiMancanti < 0 Then MesiMancanti = 0
        ClasseStipendioGiorni = DInizio
        Exit Function
    End Function

    ''' <summary>
    ''' Finds the band of a day count at DataCalcolo in Stipendi, for the level of the mansione and
    ''' the contract in force, and returns True on success. AnnoFasciaCorrente is the largest band
    ''' start year not above the whole years of GiorniCorrenti, the preceding and following band
    ''' years come from the neighbouring rows, and DataContratto receives the contract start date.
    ''' An invalid date, a year before 1970 or a missing contract returns False with the band out
    ''' parameters untouched.
    ''' </summary>
    Public Function FasciaStipendio(ByVal DataCalcolo As Date, ByVal Mansione As Integer, ByVal GiorniCorrenti As Integer, _
                                    ByRef AnnoFasciaCorrente As Integer, ByRef AnnoFasciaPrecedente As Integer, ByRef AnnoFasciaSuccessiva As Integer, _
                                    ByRef Stato As Integer, Optional ByRef ClasseCorrente As String = "", _
                                    Optional ByRef DataContratto As Date = Nothing) As Boolean
        Dim LivelloMansione As Integer
        Dim MesiPrimoMob As Integer
        Dim AnniPrimoMob As Integer
        Dim ImpoDa As Integer
        Dim dataInizio As Date
        Dim vista As DataView
        Dim IndiceCorr As Integer
        Dim AnnoIniziale As Integer
        Dim NomeFilrstip As String
        Dim FilrSt As String
        Dim RigheDate As DataRow()

        If Not IsDate(DataCalcolo) Then
            MsgBar("TrovaFasciaStip: Data errata ", 0)
            Exit Function
        End If
        If Year(DataCalcolo) < 1970 Then
            MsgBar("TrovaFasciaStip: Anno non valido ", 0)
            Exit Function
        End If
        ' From here a runtime error is shown by ShowError and execution resumes at the statement
        ' after the failing one instead of leaving the function.
        On Error GoTo ErrTrovaFascia

        DividiGiorni(GiorniCorrenti, AnniPrimoMob, MesiPrimoMob, ImpoDa, Stato)
        LivelloMansione = LivelloStipendio(Mansione)
        If LivelloMansione = 31 Then
            LivelloMansione = 30
        End If
        ' Up to the end of 1995 the contract is the latest QDateStipendi start date on or before
        ' DataCalcolo (rows sorted ascending, last one taken); every later date uses the contract
        ' starting 1/1/1996.
        If DataCalcolo <= #12/31/1995# Then
            FilrSt = "DataInizio ASC"
            NomeFilrstip = "DataInizio <= #" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
            RigheDate = DsStipendi.Tables("QDateStipendi").Select(NomeFilrstip, FilrSt)
            If RigheDate.Length <= 0 Then Return False
            dataInizio = RigheDate.Last()("DataInizio")
        Else
            dataInizio = DateValue("1/1/1996")
        End If
        DataContratto = dataInizio

        vista = New DataView(DsStipendi.Tables("Stipendi"))
        vista.RowFilter = Nothing
        ' Dates inside the filter use the invariant M/dd/yyyy form that DataColumn expressions
        ' expect between # marks.
        vista.RowFilter = "livello = " & LivelloMansione & " and DataInizio = #" & dataInizio.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        vista.Sort = "Anno"
        IndiceCorr = vista.Count - 1
        ' Scans from the highest band down and stops at the first start year not above the years:
        ' with bands 0, 3, 9, 15 and 10 years, 9 is current, 3 preceding and 15 following. At the
        ' first or last row the missing neighbour repeats the current year. If no band qualifies,
        ' the index ends at -1, the current band keeps its passed value and the following band is
        ' the first row; an empty view leaves both neighbours 0.
        For IndiceCorr = IndiceCorr To 0 Step -1
            AnnoIniziale = vista.Item(IndiceCorr).Item("anno")
            If AnnoIniziale <= AnniPrimoMob Then
                AnnoFasciaCorrente = AnnoIniziale
                ClasseCorrente = vista.Item(IndiceCorr).Item("Classe")
                Exit For
            End If
        Next
        If IndiceCorr > 0 Then
            AnnoFasciaPrecedente = vista.Item(IndiceCorr - 1).Item("anno")
        Else : AnnoFasciaPrecedente = AnnoIniziale
        End If
        If IndiceCorr < vista.Count - 1 Then
            AnnoFasciaSuccessiva = vista.Item(IndiceCorr + 1).Item("anno")
        Else : AnnoFasciaSuccessiva = AnnoIniziale
        End If
        Return True
ErrTrovaFascia:
        ShowError()
        Resume Next
    End Function
    ''' <summary>
    ''' Returns the Classe name of the Stipendi row for the level of the mansione and the band start
    ''' year AnnoFascia, among contracts starting on or before DataCalcolo.
    ''' </summary>
    Public Function NomeFascia(ByVal DataCalcolo As Date, ByVal Codicemansione As Integer, ByVal AnnoFascia As Integer) As String
        Dim Vis As DataView
        Dim SelLiv As Integer
        SelLiv = LivelloStipendio(Codicemansione)
        If SelLiv = 31 Then SelLiv = 30
        Vis = New DataView(DsStipendi.Tables("Stipendi"))
        Try
            Vis.RowFilter = Nothing
            Vis.RowFilter = "livello = " & SelLiv & " and anno = " & AnnoFascia & " and datainizio <=  #" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
            Vis.Sort = "datainizio DESC"
        Catch ex As Exception
            MostraErrore(ex, "Nome Fascia Stipendio", "")
            Return "NN"
        End Try
        ' Rows are sorted newest contract first, so the name comes from the latest contract not
        ' after DataCalcolo. An error while building the filter, or no matching row, gives "NN".
        If Vis.Count = 0 Then Return "NN"
        Return Vis.Item(0).Item("Classe")
    End Function
    ''' <summary>
    ''' Turns the service from DataGiur to DataCalcolo into days with 360-day years and 30-day
    ''' months, adds the preruolo days to get GiorniTotali, and sets GiorniGiuridici. Preruolo of
    ''' 1440 days or more is reduced, 1440 in full and the rest by two thirds, so 2340 becomes 1440
    ''' + 600 = 2040. If role days plus that reduced amount reach the recovery threshold, the full
    ''' total counts as legal, otherwise the reduced sum does. Always returns True.
    ''' </summary>
    Public Function InquadramentoDopoConfermaRuolo(ByVal DataCalcolo As Date, ByVal DataGiur As Date, ByVal GiorniPreruolo As Integer, _
                                    ByVal Mansione As Byte, ByRef GiorniTotali As Integer, ByRef GiorniGiuridici As Integer) As Boolean
        Dim anni As Integer
        Dim mesi As Integer
        Dim giorni As Integer
        Dim FormaLungaDataCalc As Integer
        Dim giorniruolo As Integer
        Dim giorniprer As Integer
        Dim GiorniRuoloPreruolo As Integer

        CalcDiffDate(DataGiur, DataCalcolo, anni, mesi, giorni, FormaLungaDataCalc)
        giorniruolo = anni * 360 + mesi * 30 + giorni
        GiorniTotali = giorniruolo + GiorniPreruolo
        If GiorniPreruolo >= 1440 Then
            giorniprer = 1440 + ((GiorniPreruolo - 1440) * 2 / 3)
            GiorniRuoloPreruolo = giorniprer + giorniruolo
            If ControllaAnzianitaGiuridica(Mansione, GiorniRuoloPreruolo, DataCalcolo) Then
                GiorniGiuridici = GiorniTotali
            Else : GiorniGiuridici = GiorniRuoloPreruolo
            End If
        Else
            GiorniGiuridici = GiorniTotali
        End If
        Return True
    End Function
    ''' <summary>
    ''' Returns True when the legal days reach GiorniRecuperoAnzianitaGiuridica for the mansione,
    ''' the same test as ControllaAnzianitaGiuridica; DataCalcolo does not affect the result.
    ''' </summary>
    Public Function EldazaControllaAnzianita(ByVal Mansione As Integer, ByVal GiorniGiuridici As Integer, Optional ByVal DataCalcolo As Date = #1/1/1900#) As Boolean
        Dim GiornirecuperoAnzian As Integer
        GiornirecuperoAnzian = GiorniRecuperoAnzianitaGiuridica(Mansione)
        If GiorniGiuridici >= GiornirecuperoAnzian Then
            Return True
        Else : Return False
        End If
    End Function
    ''' <summary>
    ''' Threshold test used across the module. For mansioni with 0 or unknown recovery years the
    ''' threshold is -2000, so any count from -2000 up passes; for code 1 it is 20 * 360 = 7200
    ''' days.
    ''' </summary>
    Public Function ControllaAnzianitaGiuridica(ByVal Mansione As Integer, ByVal GiorniGiuridici As Integer, Optional ByVal DataCalcolo As Date = #1/1/1900#) As Boolean
        Dim GiornirecuperoAnzian As Integer
        GiornirecuperoAnzian = GiorniRecuperoAnzianitaGiuridica(Mansione)
        If GiorniGiuridici >= GiornirecuperoAnzian Then
            Return True
        Else : Return False
        End If
    End Function
    ''' <summary>
    ''' Splits preruolo days into a legal part and an economic remainder: up to 1440 all are legal,
    ''' beyond that two thirds of the excess. The division gives a Double rounded on assignment to
    ''' Integer, so 1441 gives 1440.67, stored as 1441 with 0 economic, and 2340 gives 2040 and 300.
    ''' </summary>
    Public Sub Dividipreruolo(ByVal _GiorniTotali As Integer, ByRef _GiorniGiuridici As Integer, ByRef _GiorniEconomici As Integer)
        If _GiorniTotali <= 1440 Then
            _GiorniGiuridici = _GiorniTotali
        Else
            _GiorniGiuridici = 1440 + (2 * (_GiorniTotali - 1440) / 3)
        End If
        _GiorniEconomici = _GiorniTotali - _GiorniGiuridici
        Exit Sub
    End Sub
    ''' <summary>
    ''' Years of legal seniority required before preruolo counts in full, by mansione code. Codes 10
    ''' to 14 and 16 return 0; any other unlisted code shows a critical message box and returns
    ''' -2000, which GiorniRecuperoAnzianitaGiuridica also turns into -2000 days.
    ''' </summary>
    Public Function AnniRecuperoAnzianitaGiuridica(ByVal Mansione As Integer) As Integer
        Select Case Mansione
            Case 1, 2, 17, 18, 19, 20, 21, 23, 24   ' docente
                Return 20
            Case 3, 4, 5, 6, 7, 25                  ' Educatore
                Return 18
            Case 8, 26, 27
                Return 16
            Case 9
                Return 24
            Case 10, 11, 12, 13, 14, 16
                Return 0
            Case Else
                MsgBox("Anno Recupero Anzianità giuridica" & vbCrLf & "Codice Mansione Errato " & Mansione.ToString, MsgBoxStyle.Critical, "Attenzione")
                Return -2000
        End Select
    End Function
    ''' <summary>
    ''' Same reduction as Dividipreruolo without the economic remainder: 3000 days give 1440 + 2 *
    ''' 1560 / 3 = 2480.
    ''' </summary>
    Public Sub ControllaPreruolo(ByVal GiorniPreruolo As Integer, ByRef GiorniGiuridici As Integer)
        If GiorniPreruolo <= 1440 Then
            GiorniGiuridici = GiorniPreruolo
        Else
            GiorniGiuridici = 1440 + (2 * (GiorniPreruolo - 1440) / 3)
        End If
        Exit Sub
    End Sub
    ''' <summary>
    ''' Returns the date on which legal seniority reaches the required length for the mansione,
    ''' counted from DataImGiuridica; legal days up to 1440 leave the date unchanged.
    ''' </summary>
    Friend Function EldazaFDataRecuperoAnzianita(ByVal DataImGiuridica As Date, ByVal Mansione As Integer, ByVal GiorniGiuridici As Integer) As Date
        Dim AnniImm As Integer
        Dim mesiImm As Integer
        Dim impoIng As Integer
        Dim AnniGiuridici As Integer

        If GiorniGiuridici <= 1440 Then
            Return DataImGiuridica
        End If
        ' For the listed codes the Select replaces the years with the equivalent months (20, 18,
        ' 16 and 24 years times 12); codes outside those cases show a message.
        AnniGiuridici = AnniRecuperoAnzianitaGiuridica(Mansione)

        Select Case Mansione
            Case 1, 2, 17, 18, 19, 20, 21, 23    ' docente
                AnniGiuridici = 240
            Case 3, 4, 5, 6, 7                  ' Educatore
                AnniGiuridici = 216
            Case 8
                AnniGiuridici = 192
            Case 9
                AnniGiuridici = 288
            Case Else
                MsgBox("Codice Mansione Errato " & Mansione.ToString, MsgBoxStyle.Critical, "Attenzione")

        End Select
        ' The legal days are compared with the months in days, and the date moves on by the
        ' months still missing.
        If GiorniGiuridici > AnniGiuridici * 30 Then Return DataImGiuridica
        AnniImm = 0
        mesiImm = 0
        impoIng = 0
        ' The months already held come off the required months, leftover days over 15 counting as
        ' one more month: if DividiGiorni yields 5 years, 6 months and 20 days, 67 months are held
        ' and a docente's date moves 240 - 67 = 173 months.
        DividiGiorni(GiorniGiuridici, AnniImm, mesiImm, impoIng, 0)
        If impoIng > 15 Then mesiImm = mesiImm + 1  ' se possiede più di 15 giorni conta un mese di più IMPIEGATI
        mesiImm = AnniGiuridici - (mesiImm + (AnniImm * 12))
        Return DateAdd(DateInterval.Month, mesiImm, DataImGiuridica)
    End Function
    ''' <summary>
    ''' Converts recovery years to days with a 360-day year; zero or negative years give -2000, so
    ''' the threshold test passes for any non-negative day count.
    ''' </summary>
    Public Function GiorniRecuperoAnzianitaGiuridica(ByVal Mansione As Integer) As Integer
        Dim GiorniBloccati As Integer = AnniRecuperoAnzianitaGiuridica(Mansione)
        If GiorniBloccati > 0 Then
            Return GiorniBloccati * 360
        End If
        Return -2000
    End Function


    ''' <summary>
    ''' Reclassifies a mansione 3 employee into MansioneNuova at 1 September 2000 and fills
    ''' RigaInquadroDSGA with each intermediate amount before adding it to InquadroDSGA. The old pay
    ''' is rebuilt at that date, then 70 percent of the base pay gap, the seniority and a pro-rata
    ''' share of the next class are added. The total is placed between two classes of the new
    ''' mansione, and the excess becomes matured time. Negative role months return silently; a wrong
    ''' mansione or a date before 1/9/2000 sets Stato to -1 and returns without a row.
    ''' </summary>
    Public Sub InquadramentoDSGA(ByVal MesiRuoloForniti As Integer, ByVal GiorniRuolo As Integer, _
                                 ByVal MesiEconomici As Integer, _
                                 ByRef Giornieconomici As Integer, _
                                 ByRef MansioneVecchia As Integer, _
                                 ByRef MansioneNuova As Integer, _
                                 ByVal DataCalcolo As Date, _
                                 ByRef RigaInquadroDSGA As DataRow, Optional ByRef Stato As Integer = 0)
        Dim ClasseSucc As Byte
        Dim AnniNellaClasse As Byte
        Dim MesiClasse As Integer
        Dim StipClasseFineDirAmm As Decimal
        Dim ClasseMediaOggi As Decimal
        Dim GiorniMaturati As Integer
        Dim AnniMaturati As Integer
        Dim GiorniFinali As Integer

        ' Errors go to ErrInquadraDSGA, which shows them and resumes at the next statement, so
        ' processing continues through to the row insertion after a failed step.
        On Error GoTo ErrInquadraDSGA
        If MesiRuoloForniti < 0 Then Exit Sub

        Dim DataInizio As Date
        Dim Datadec As Date
        Dim AdPersona As Decimal
        Dim MesiTrasc As Integer
        Dim ImpoMesi As Integer
        Dim anni As Integer
        Dim ClasseAttuale As Integer
        Dim StipCLasseoggi As Decimal
        Dim StipbaseRespAmm As Decimal
        Dim DiffStipDir As Decimal
        Dim DiffStipClas As Decimal
        Dim StipClasseOrig As Decimal
        Dim StipInquadroDirAmm As Decimal
        Dim StipInquadroIniziale As Decimal
        Dim StipDefAssegn As Decimal
        Dim ClasseCor As Integer
        Dim StipClasseFineRes As Decimal
        Dim DiffStipClasRes As Decimal
        Dim MesiMat As Integer
        Dim MesiGiornieClasse As Integer
        Dim StipClasseMatur As Decimal
        Dim StipTotAssegn As Decimal
        Dim anniDir As Integer
        Dim anniCLasse As Integer
        Dim giorniDir As Integer
        Dim mesi85 As Decimal
        Dim ImpManca As Decimal
        Dim DataDirAmm As Date
        Dim DataProssimoCambio As Date

        If MansioneVecchia <> 3 Then MsgBar("Errore: le Mansioni sono errate", 0) : Stato = -1 : Exit Sub
        If DataCalcolo < DateSerial(2000, 9, 1) Then MsgBar("Errore: le date sono errate", 0) : Stato = -1 : Exit Sub
        DataInizio = DateSerial(2000, 9, 1)
        Datadec = DateSerial(2001, 3, 1)
        AdPersona = 0
        ' Months elapsed since 1/9/2000 come off the supplied role months to get the position at
        ' that date, and more than 15 extra days add a month. Example: 130 months at 1/3/2001,
        ' minus 6 elapsed, plus 1 for 20 days, give 125 months, 10 years and 3750 days.
        MesiTrasc = DateDiff("m", DataInizio, DataCalcolo)
        ImpoMesi = MesiRuoloForniti - MesiTrasc
        If GiorniRuolo > 15 Then ImpoMesi = ImpoMesi + 1 ' se possiede più di 15 giorni conta un mese di più IMPIEGATI
        anni = ImpoMesi \ 12
        GiorniRuolo = ImpoMesi * 30
        Giornieconomici = MesiEconomici * 30

        ' ClasseStipendioGiorni at 1/9/2000 keeps leftover months, so with no economic months 3750
        ' days give 125 months, 10 years 5 months, class 9, next class 15 and 55 months missing.
        ClasseAttuale = ClasseStipendioGiorni(DataInizio, GiorniRuolo, Giornieconomici, MansioneVecchia, MesiClasse, AnniNellaClasse, ClasseSucc)
        ' Class-0 pay of both mansioni at the start date gives the base gap, of which only 70
        ' percent is kept: a 500 gap adds 350.
        StipCLasseoggi = ImpStipendi(0, MansioneVecchia, DataInizio) + VacanzAumento(DataInizio, 0, MansioneVecchia)
        StipbaseRespAmm = ImpStipendi(0, MansioneNuova, DataInizio) + VacanzAumento(DataInizio, 0, MansioneNuova)

        DiffStipDir = StipbaseRespAmm - StipCLasseoggi
        DiffStipClas = DiffStipDir * 0.7
        ' Current pay of the old mansione at its class, plus the ad personam amount taken 10 days
        ' before the start date; the part above class-0 pay is the seniority carried as
        ' StipInquadroIniziale.
        StipClasseOrig = ImpStipendi(ClasseAttuale, MansioneVecchia, DataInizio) + VacanzAumento(DataInizio, anni, MansioneVecchia)
        StipClasseOrig = StipClasseOrig + ImpAdPersona(DataInizio.AddDays(-10), Stato)
        StipInquadroDirAmm = DiffStipClas + StipCLasseoggi
        RigaInquadroDSGA("StipInizDirettAmm") = StipbaseRespAmm
        RigaInquadroDSGA("StipInizRespAmm") = StipCLasseoggi
        RigaInquadroDSGA("DiffStipIn") = DiffStipDir
        RigaInquadroDSGA("DiffStipIn70") = DiffStipClas
        RigaInquadroDSGA("StipInquadroInizDirAmm") = StipInquadroDirAmm
        StipInquadroIniziale = StipClasseOrig - StipCLasseoggi
        StipDefAssegn = StipCLasseoggi + StipInquadroIniziale
        RigaInquadroDSGA("StipGodimRespAmm") = StipClasseOrig
        RigaInquadroDSGA("StipAnzianMatRes") = StipInquadroIniziale

        ' Repeats the class lookup for ClasseSucc and the band length; the matured share of the
        ' next class is the pay gap times months spent in the class over months of the class. With
        ' class 9, next 15 and 125 months: 72 class months, 125 - 108 = 17 matured, so a 720 gap
        ' gives 720 * 17 / 72 = 170.
        ClasseCor = ClasseStipendioGiorni(DataInizio, GiorniRuolo, Giornieconomici, MansioneVecchia, MesiClasse, AnniNellaClasse, ClasseSucc)
        StipClasseFineRes = ImpStipendi(ClasseSucc, MansioneVecchia, DataInizio) + VacanzAumento(DataInizio, ClasseSucc, MansioneVecchia)
        DiffStipClasRes = StipClasseFineRes - StipClasseOrig
        MesiMat = (ClasseSucc - ClasseCor) * 12
        MesiGiornieClasse = (ImpoMesi - ClasseCor * 12)
        StipClasseMatur = (DiffStipClasRes * MesiGiornieClasse) / MesiMat
        RigaInquadroDSGA("StipClasseSuccRes") = StipClasseFineRes
        RigaInquadroDSGA("DifStipClasRes") = DiffStipClasRes
        RigaInquadroDSGA("MesiClasse") = MesiMat
        RigaInquadroDSGA("MesiMaturati") = MesiGiornieClasse
        RigaInquadroDSGA("StipRateoMaturatoRes") = StipClasseMatur
        ' Total pay to guarantee in the new mansione: old class-0 pay, the 70 percent gap, the
        ' seniority and the pro-rata share.
        StipTotAssegn = StipCLasseoggi + DiffStipClas + StipInquadroIniziale + StipClasseMatur
        RigaInquadroDSGA("StipTotAssegn") = StipTotAssegn
        anniDir = 0
        ImpoMesi = 0
        Giornieconomici = 0
        GiorniRuolo = 0

        ' Walks the classes of the new mansione from zero days up until the next class pays more
        ' than the total or class 35 is reached; each step sets the months to the next class start
        ' plus 10, which lands inside that band. ClasseMediaOggi is set only when the total is
        ' exceeded, so it stays 0 if class 35 stops the loop.
        ClasseCor = ClasseStipendioGiorni(DataInizio, GiorniRuolo, Giornieconomici, MansioneNuova, MesiClasse, AnniNellaClasse, ClasseSucc)
        Do Until StipClasseFineDirAmm > StipTotAssegn Or ClasseCor >= 35
            StipClasseFineDirAmm = ImpStipendi(ClasseSucc, MansioneNuova, DataInizio) + VacanzAumento(DataInizio, ClasseSucc, MansioneNuova)
            If StipClasseFineDirAmm > StipTotAssegn Then
                ClasseMediaOggi = ImpStipendi(ClasseCor, MansioneNuova, DataInizio) + VacanzAumento(DataInizio, ClasseCor, MansioneNuova)
                Exit Do
            End If
            ImpoMesi = ClasseSucc * 12 + 10
            GiorniRuolo = ImpoMesi * 30
            ClasseCor = ClasseStipendioGiorni(DataInizio, GiorniRuolo, Giornieconomici, MansioneNuova, MesiClasse, AnniNellaClasse, ClasseSucc)
        Loop
        anniCLasse = ClasseSucc - ClasseCor
        giorniDir = anniCLasse * 360
        mesi85 = StipClasseFineDirAmm - ClasseMediaOggi
        RigaInquadroDSGA("StipInfDir") = ClasseMediaOggi
        RigaInquadroDSGA("ClasseDirInf") = ClasseCor
        RigaInquadroDSGA("StipSupDir") = StipClasseFineDirAmm
        RigaInquadroDSGA("ClasseDirSup") = ClasseSucc
        RigaInquadroDSGA("DifStipDir") = mesi85
        RigaInquadroDSGA("GiorniDellaClasse") = giorniDir
        ' The excess over the lower class is what the matured time below must account for.
        ImpManca = StipTotAssegn - ClasseMediaOggi
        RigaInquadroDSGA("DiffStipTemporizza") = ImpManca

        Dim ImpoText As Integer
        Dim AnniTemp As Integer
        Dim MesiTemp As Integer
        Dim ImpoTextM As Integer
        If ImpManca > 0 Then
            ' The excess becomes time in proportion to the class pay gap: 150 excess, a 600 gap
            ' and a 6-year class of 2160 days give 150 * 2160 / 600 = 540 days, that is 1 year, 6
            ' months, 0 days past the lower class start.
            ImpoText = (ImpManca * giorniDir) / mesi85
            AnniTemp = ImpoText \ 360
            MesiTemp = (ImpoText - (AnniTemp * 360)) \ 30
            ImpoTextM = ImpoText - (AnniTemp * 360) - (MesiTemp * 30)
            RigaInquadroDSGA("GiorniMaturati") = ImpoText
            RigaInquadroDSGA("AnniTemp") = AnniTemp
            RigaInquadroDSGA("MesiTemp") = MesiTemp
            RigaInquadroDSGA("GiorniTemp") = ImpoTextM
            AnniMaturati = AnniTemp + ClasseCor
            GiorniMaturati = MesiTemp
            GiorniFinali = ImpoTextM
            ' Over 15 leftover days round up to a month and 12 months roll over into a year;
            ' leftover days are then cleared, so GiorniTot is stored as 0.
            If GiorniFinali > 15 Then GiorniMaturati = GiorniMaturati + 1
            GiorniFinali = 0
            If GiorniMaturati = 12 Then
                AnniMaturati = AnniMaturati + 1
                GiorniMaturati = 0
            End If
            RigaInquadroDSGA("AnniTot") = AnniMaturati
            RigaInquadroDSGA("MesiTot") = GiorniMaturati
            RigaInquadroDSGA("GiorniTot") = GiorniFinali
            MesiRuoloForniti = MesiTrasc + (AnniMaturati * 12) + GiorniMaturati

        End If
        ' The excess over the lower class, rounded to a whole amount by CLng, is integer-divided
        ' by 12.
        AdPersona = CLng(StipTotAssegn - ClasseMediaOggi) \ 12
        RigaInquadroDSGA("AdPersona") = AdPersona
        DataDirAmm = DataCalcolo

        ' The matured years and months, as days, give the class assigned at 1/9/2000, and the next
        ' change date is that date plus the months missing to the next class. With no excess both
        ' counts are 0 and the first band is assigned.
        ImpoMesi = GiorniMaturati + (AnniMaturati * 12)
        If GiorniFinali > 15 Then ImpoMesi = ImpoMesi + 1
        Giornieconomici = 0
        GiorniRuolo = ImpoMesi * 30
        ClasseCor = ClasseStipendioGiorni(DataInizio, GiorniRuolo, Giornieconomici, MansioneVecchia, MesiClasse, AnniNellaClasse, ClasseSucc)
        DataProssimoCambio = DateAdd("m", MesiClasse, DataInizio)
        DataDirAmm = DataInizio
        RigaInquadroDSGA("DataCalcolo") = DataDirAmm
        RigaInquadroDSGA("ClasseAssegnata") = ClasseCor
        RigaInquadroDSGA("ClasseSucc") = ClasseSucc
        RigaInquadroDSGA("DataProssimocambio") = DataProssimoCambio
        RigaInquadroDSGA("CodiceDipende") = DatiAnagrafe.CodiceDipende
        ' The row is added and accepted at once, so it carries no pending change state afterwards.
        DsInquadramenti.Tables("InquadroDSGA").Rows.Add(RigaInquadroDSGA)
        DsInquadramenti.Tables("InquadroDSGA").AcceptChanges()
        Exit Sub

' Shows any error and resumes at the statement after the one that failed.
ErrInquadraDSGA:
        Dim Errore As Integer
        Errore = Err.Number
        ShowError()
        Resume Next

    End Sub

    ''' <summary>
    ''' Defines the columns of TBInquadro96; adding a column name that already exists throws, so
    ''' this can run only once per table instance.
    ''' </summary>
    Friend Sub EldazaCreaTabellaInquadro96()
        ' crea la tabella di inquadramento
        With TBInquadro96
            .Columns.Add("DataCorrente", Type.GetType("System.DateTime"))
            ' dipendente
            .Columns.Add("Mansione", Type.GetType("System.String")).MaxLength = 60
            ' di mobilita giuridica
            .Columns.Add("AnniGiuridEcon", Type.GetType("System.Int16"))
            .Columns.Add("MesiGiuridEcon", Type.GetType("System.Single"))
            ' di mobilita economica
            .Columns.Add("AnniSoloEcon", Type.GetType("System.Int16"))
            .Columns.Add("MesiSoloEcon", Type.GetType("System.Int16"))
            ' di mobilita totale
            .Columns.Add("AnniComplessivi", Type.GetType("System.Int16"))
            .Columns.Add("MesiComplessivi", Type.GetType("System.Int16"))
            ' di mobilita classificazione 95
            .Columns.Add("Anni95", Type.GetType("System.Int16"))
            .Columns.Add("Posiz95", Type.GetType("System.Int16"))

            .Columns.Add("Classe96", Type.GetType("System.Int16"))
            .Columns.Add("Classe96Assegnata", Type.GetType("System.String")).MaxLength = 10
            .Columns.Add("AnniNellaClasse", Type.GetType("System.Int16"))
            .Columns.Add("AnniMancanti", Type.GetType("System.Int16"))
            .Columns.Add("OreAggiornamento", Type.GetType("System.Int16"))
            ' DataProssimoCambio è la data successiva al cambio
            .Columns.Add("DataProssimoCambio", Type.GetType("System.DateTime"))
            .Columns.Add("ClasseSuccessiva", Type.GetType("System.Int16"))
            .Columns.Add("ClasseSuccessivaAssegnata", Type.GetType("System.String")).MaxLength = 10
            .Columns.Add("Stip95", Type.GetType("System.Decimal"))
            .Columns.Add("Funz95", Type.GetType("System.Decimal"))
            .Columns.Add("Aumenti95", Type.GetType("System.Decimal"))
            .Columns.Add("StipTot95", Type.GetType("System.Decimal"))

            .Columns.Add("Stip96", Type.GetType("System.Decimal"))
            .Columns.Add("StipTot96", Type.GetType("System.Decimal"))
            .Columns.Add("Adpersona", Type.GetType("System.Decimal"))
            .Columns.Add("AdpersonaMensile", Type.GetType("System.Decimal"))
            .Columns.Add("Incremento96", Type.GetType("System.Decimal"))
            .Columns.Add("MesiMaturati96", Type.GetType("System.Int16"))
            .Columns.Add("MesiComplessivi96", Type.GetType("System.Int16"))

            .Columns.Add("Rateo96", Type.GetType("System.Decimal"))
            .Columns.Add("Rateo96Mensile", Type.GetType("System.Decimal"))
            .Columns.Add("Incremento97", Type.GetType("System.Int16"))
            .Columns.Add("MesiMaturati97", Type.GetType("System.Int16"))
            .Columns.Add("MesiComplessivi97", Type.GetType("System.Int16"))

            .Columns.Add("Rateo97", Type.GetType("System.Decimal"))
            .Columns.Add("Rateo97Mensile", Type.GetType("System.Decimal"))
        End With

    End Sub
    ''' <summary>
    ''' Builds the 1996 reclassification row for a position held at 31/12/1995: the seniority split,
    ''' the 1995 class and steps, the 1996 class with its next change, and the 1995 pay against the
    ''' 1996 base pay. With more than two years and more than six months missing to the next class,
    ''' it also computes the 1996 and 1997 pro-rata increments from the next legal and total band
    ''' changes.
    ''' </summary>
    Public Sub EldazaInquadramento96(ByVal MansioneStipendio95 As Byte, _
                            ByVal MansioneFunzione95 As Integer, _
                            ByVal Mesitotali95 As Integer, _
                            ByVal MesiEconomici95 As Integer, _
                            ByVal MesiFunzione95 As Integer, _
                            ByRef RigaInquadro96 As DataRow)
        '---------------------------------------------------------
        ' date le mansioni ed i mesi di servizio ed economici
        ' procede all'inquadramento classificato 1996
        ' bisognava annullare lo Straordinariato
        ' introducendo l'economico preruolo
        ' i calcoli rimangono sempre gli stessi ed allo stesso modo
        ' si procede solo a sottrare le maggiorazioni per mancato preruolo
        Dim Rateo96 As Decimal
        Dim Rateo97 As Decimal
        Dim mesi95 As Integer
        Dim mesieco95 As Integer
        Dim anniClasse As Integer
        Dim AnnoAssegnato As Integer
        Dim MesiMancTot95 As Integer
        Dim MesiMancFun95 As Integer
        Dim MesiMancGiur95 As Integer
        Dim MesiMancGiurFun95 As Integer
        Dim DataFinale As Date
        Dim StatoPos As Integer
        Dim MesiMancTotGiur As Integer
        Dim MesiMancGiurGiur As Integer
        Dim MesiMancTotEcon As Integer
        Dim MesiMancGiurEcon As Integer
        Dim FascialastAssegnata As Integer
        Dim ImpoText As Integer
        Dim Stato As Integer
        Dim MesiComplessivi96 As Integer
        Dim MesiComplessivi97 As Integer
        Dim ImportoAffinamento As Decimal
        Dim AnnoGiur96 As Integer
        Dim ScattiGiur96 As Integer
        Dim AnnoEcon96 As Integer
        Dim ScattiEcon96 As Integer
        Dim Incremento96 As Decimal
        Dim Incremento97 As Decimal
        Dim MesiMaturati96 As Integer
        Dim MesiMaturati97 As Integer

        On Error GoTo Errinquadramento
        Dim StipendioBase95 As Decimal ' risultato del calcolo di stipendio
        Dim StipendioBaseAttuale96 As Decimal
        Dim AltroStipBase96 As Decimal
        Dim Adpersona As Decimal
        Dim DeltafunzTotale As Decimal
        Dim Delfunz95 As Decimal
        Dim delta9596 As Decimal
        Dim deltaAdPers As Decimal
        Dim Aumenti95 As Decimal
        Dim StipTot95 As Decimal
        Dim DataProssimoCambio As Date
        Dim dati1 As String = ""
        Dim dati As String = ""
        Dim Classe96 As Integer
        Dim mesiclasse96 As Integer
        Dim MesiTot96 As Integer
        Dim AnniGiurid As Integer
        Dim GiorniGiurEcon As Integer
        Dim GiorniTotEcon As Integer
        Dim GiorniClasse95 As Integer
        Dim GiorniClasseSucc95 As Integer
        Dim Mansione96 As Byte
        Dim MesiTotali96 As Integer
        Dim MesiMancClasse As Integer
        Dim ClasseSucc95 As Integer
        Dim impoad As Single
        Dim DurataClasse As Integer
        Dim anni As Integer
        Dim MesiMancanti96 As Integer
        Dim GiorniTot As Integer
        Dim MesiTotGiur As Integer
        Dim MesiTot97 As Integer
        Dim DataEco As Date
        Dim DataEco97 As Date

        ' Codes 10 to 13 are skipped entirely; negative total months and 1 to 12 months stop with
        ' a status-bar message, while 0 months goes on.
        Select Case MansioneStipendio95
            Case 10 To 13
                Exit Sub
        End Select
        Select Case Mesitotali95
            Case Is < 0
                MsgBar("L'immissione in ruolo è successiva al 01.01.1996", 1)
                Exit Sub
            Case 1 To 12
                MsgBar("L'immissione in ruolo è inferiore ad un anno, si è nell'anno di straordinariato", 1)
                Exit Sub
        End Select
        StipendioBaseAttuale96 = 0
        delta9596 = 0
        DeltafunzTotale = 0
        Classe96 = 0
        mesiclasse96 = 0
        ' Legal-and-economic months are the total minus the economic-only months: 150 total and 30
        ' economic give 120, stored as 10 years 0 months.
        MesiTot96 = Mesitotali95 - MesiEconomici95
        AnniGiurid = 0
        RigaInquadro96("CodiceMansione") = MansioneStipendio95.ToString
        RigaInquadro96("DataCorrente") = #12/31/1995#.AddDays(1)
        RigaInquadro96("AnniGiuridEcon") = MesiTot96 \ 12
        RigaInquadro96("MesiGiuridEcon") = MesiTot96 Mod 12
        RigaInquadro96("AnniSoloEcon") = MesiEconomici95 \ 12
        RigaInquadro96("MesiSoloEcon") = MesiEconomici95 Mod 12
        RigaInquadro96("AnniComplessivi") = Mesitotali95 \ 12
        RigaInquadro96("MesiComplessivi") = Mesitotali95 Mod 12
        ' Months become days at 30 per month. The economic day counts go ByRef to
        ' CalcolaPosizStipGiorni, which zeroes them when the legal days reach the threshold, and
        ' GiorniTotEcon keeps that value for the 1996 class lookup.
        GiorniGiurEcon = Mesitotali95 * 30
        GiorniTotEcon = MesiEconomici95 * 30
        GiorniClasse95 = Mesitotali95 * 30
        GiorniClasseSucc95 = MesiEconomici95 * 30
        ' The first call places the function mansione (AnnoAssegnato and steps mesi95 feed the
        ' function pay), the second the stipend mansione (anniClasse, steps mesieco95 and the
        ' months to the next total and legal change). Both write to dati, DataFinale and StatoPos,
        ' so those hold the second call's values.
        CalcolaPosizStipGiorni(#12/31/1995#, GiorniClasse95, GiorniClasseSucc95, MansioneFunzione95, AnnoAssegnato, dati, mesi95, MesiMancFun95, MesiMancGiurFun95, DataFinale, StatoPos)
        CalcolaPosizStipGiorni(#12/31/1995#, GiorniGiurEcon, GiorniTotEcon, MansioneStipendio95, anniClasse, dati, mesieco95, MesiMancTot95, MesiMancGiur95, DataFinale, StatoPos)
        RigaInquadro96("Anni95") = anniClasse
        RigaInquadro96("Scatti95") = mesieco95
        Mansione96 = MansioneStipendio95
        MesiTotali96 = Mesitotali95
        MesiMancClasse = 0
        ClasseSucc95 = 0

        ' One day is added to each count so the total always has a partial month and rounds up:
        ' 150 months give 4501 days, hence 151 months, while economic months stay whole. The
        ' 1/1/1996 date then triggers the rounding of leftover months.
        Classe96 = ClasseStipendioGiorni(#12/31/1995#.AddDays(1), GiorniGiurEcon + 1, GiorniTotEcon + 1, Mansione96, MesiMancClasse, FascialastAssegnata, ClasseSucc95, dati1)
        DurataClasse = ClasseSucc95 - Classe96
        ' anni is the whole years missing to the next class. OreAggiornamento is anni times a
        ' yearly figure: below code 3 it is 10 in class 0, else 60 over the class length; other
        ' codes get 50/3 or 100 over the length. Code 1 in a 6-year class with 2 years missing
        ' gives 60 / 6 * 2 = 20, and 50/3 * 2 is stored as 33.
        anni = MesiMancClasse \ 12
        If Classe96 < 35 Then
            If MansioneStipendio95 < 3 Then
                If Classe96 = 0 Then
                    impoad = 10
                Else
                    impoad = 60 / DurataClasse
                End If
            Else
                If Classe96 = 0 Then
                    impoad = 50 / 3
                Else
                    impoad = 100 / DurataClasse
                End If
            End If
            If anni > 0 Then ImpoText = impoad * anni
            ' The next change falls on 1 January of 1996 plus the missing years; from class 35 on
            ' there is no further class, so a far date and no hours are stored.
            DataProssimoCambio = DateSerial(1996 + anni, 1, 1)
        Else
            DataProssimoCambio = DateSerial(2100, 1, 1)
            ImpoText = 0
        End If
        RigaInquadro96("Classe96") = Classe96.ToString
        RigaInquadro96("AnniNellaClasse") = FascialastAssegnata
        RigaInquadro96("AnniMancanti") = anni
        RigaInquadro96("OreAggiornamento") = ImpoText
        RigaInquadro96("DataProssimoCambio") = DataProssimoCambio
        RigaInquadro96("ClasseSuccessiva") = ClasseSucc95
        RigaInquadro96("AnnoClasse96Assegnata") = Classe96
        RigaInquadro96("NomeClasse96Assegnata") = dati1

        RigaInquadro96("AnnoClasseSuccessivaAssegnata") = ClasseSucc95
        RigaInquadro96("NomeClasseSuccessivaAssegnata") = Nomeclasse95(DataProssimoCambio, ClasseSucc95)
        ' Stipendi  Fine 95
        Dim dato As String = ""
        ' 1995 pay: base class pay plus stipend increases for the steps, a fixed 240000 added to
        ' both the base column and the total, function pay with its steps, VacanzAumento and the
        ' ad personam amount at 31/12/1995.
        Adpersona = ImpAdPersona(#12/31/1995#, Stato)
        StipendioBase95 = ImpStipendi(anniClasse, MansioneStipendio95, #12/31/1995#) + ImpAumentiStip(#12/31/1995#, MansioneStipendio95, mesieco95, 1)
        Delfunz95 = ImpFunzione(AnnoAssegnato, MansioneFunzione95, #12/31/1995#) + ImpAumentiFunz(#12/31/1995#, MansioneFunzione95, mesi95)
        Aumenti95 = VacanzAumento(#12/31/1995#, anniClasse, MansioneStipendio95, dato)

        ' dopo l'inserimento della Seuro ci deve essere comunque il rimborso dell'adpersona
        StipTot95 = Delfunz95 + StipendioBase95 + 240000 + Aumenti95 + Adpersona
        RigaInquadro96("Stip95") = StipendioBase95 + 240000
        RigaInquadro96("Funz95") = Delfunz95
        RigaInquadro96("Aumenti95") = Aumenti95
        RigaInquadro96("StipTot95") = StipTot95

        AltroStipBase96 = ImpStipendi(Classe96, Mansione96, #12/31/1995#.AddDays(1))

        RigaInquadro96("Stip96") = AltroStipBase96
        RigaInquadro96("StipTot96") = AltroStipBase96
        ' The 1995 total minus the 1996 class pay is the yearly ad personam amount, stored as 0
        ' when below 1000.
        deltaAdPers = StipTot95 - AltroStipBase96

        If deltaAdPers < 1000 Then deltaAdPers = 0
        RigaInquadro96("AdPersonaAnnuale") = deltaAdPers
        ' The pro-rata part runs only with more than two years missing; this exit leaves the row
        ' without AcceptChanges, unlike the exit below.
        If anni <= 2 Then Exit Sub
        ' Months missing by total service: next class 15 with 170 total months gives 180 - 170 =
        ' 10, above 6, so the computation goes on.
        MesiMancanti96 = ClasseSucc95 * 12 - MesiTotali96
        ' solo se i mesi mancanti sono > di 6 fa il recupero dell'anzianita' giuridica
        ' else si è già inquadrati nella prossima classe quindi riparte da 0
        If MesiMancanti96 <= 6 Then
            RigaInquadro96.AcceptChanges()
            Exit Sub
        End If

        Dim AnniZero As Integer
        AnniZero = AnniRecuperoAnzianitaGiuridica(MansioneStipendio95)

        ' Adjustment amount per step, subtracted for each step of difference between the 1995
        ' steps and those at the new position; unlisted codes leave it at 0 after the message.
        Select Case MansioneStipendio95
            Case 1, 23  ' docente di religione ed equiparati per l'affestamento
                ImportoAffinamento = 228000
            Case 2  ' Docenti di scuola media
                ImportoAffinamento = 288000
            Case 3  ' insegnati tecnico-pratico ed equiparati
                ImportoAffinamento = 360000
            Case 4 To 5 ' personale amministrativo
                ImportoAffinamento = 360000
            Case 6
                ImportoAffinamento = 360000
            Case 7
                ImportoAffinamento = 432000
            Case 8 ' direttori amministrativi
                ImportoAffinamento = 432000
            Case 9
                ImportoAffinamento = 528000
            Case 10, 11 ' personale ispettivo
                ImportoAffinamento = 600000
            Case Else
                MsgBox("Codice Mansione Errato" & MansioneStipendio95.ToString, MsgBoxStyle.Critical, "Attenzione")
        End Select

        ' differenza di ruolo
        AltroStipBase96 = ImpStipendi(anniClasse, Mansione96, #12/31/1995#)
        mesiclasse96 = MesiEconomici95
        GiorniTotEcon = MesiEconomici95 * 30
        MesiTotGiur = Mesitotali95 + MesiMancGiur95
        GiorniTot = (Mesitotali95 + MesiMancGiur95) * 30
        CalcolaPosizStipGiorni(#12/31/1995#, GiorniTot, GiorniTotEcon, MansioneStipendio95, AnnoGiur96, dati, ScattiGiur96, MesiMancTotGiur, MesiMancGiurGiur, DataFinale, StatoPos)

        Dim DifStipGiurid As Decimal
        Dim DifstipEcon As Decimal
        Dim DiffStipRuoloTot As Decimal
        Dim MesiMatGiur As Decimal
        Dim MesiClasseGiur As Decimal
        Dim Rateo96Giur As Decimal

        ' Increment of the legal change: class pay at the new position less the 1995 class pay and
        ' less the adjustment for steps lost, plus the function pay gain between the two classes.
        DifStipGiurid = ImpStipendi(AnnoGiur96, Mansione96, #12/31/1995#) - AltroStipBase96 - ((mesieco95 - ScattiGiur96) * ImportoAffinamento)
        DifstipEcon = ImpFunzione(AnnoGiur96, MansioneFunzione95, #12/31/1995#) - ImpFunzione(anniClasse, MansioneFunzione95, #12/31/1995#)

        DiffStipRuoloTot = DifStipGiurid + DifstipEcon
        ' AnnoGiur96 becomes years, rounded to even on the Integer assignment: 150 months give
        ' 12.5, stored as 12.
        AnnoGiur96 = MesiTotGiur / 12
        ' Matured months are legal months beyond the 1995 class start, reduced once by the class
        ' length when they exceed it: class 9 with 120 legal months gives 120 - 108 = 12.
        MesiMatGiur = MesiTot96 - anniClasse * 12
        MesiClasseGiur = (AnnoGiur96 - anniClasse) * 12
        If MesiMatGiur > MesiClasseGiur Then MesiMatGiur = MesiMatGiur - MesiClasseGiur

        ' The two 18s cancel, leaving DiffStipRuoloTot times matured months over class months:
        ' 1,200,000 * 24 / 72 = 400,000. With no class months (the class reached rounds to the
        ' 1995 one) there is no rateo.
        Rateo96Giur = 0
        If MesiClasseGiur > 0 Then
            Rateo96Giur = 18.0 * DiffStipRuoloTot * MesiMatGiur / (MesiClasseGiur * 18)
        End If

        ' DataEco and DataEco97 place the legal and the total change in calendar time, one month
        ' short of the missing months from 31/12/1995; their order and year decide which increment
        ' goes to 1996 and which to 1997.
        DataEco = DateAdd("m", MesiMancGiur95 - 1, #12/31/1995#)
        ' fine prima classe 96
        Dim MesiMatEcon As Integer
        Dim MesiClasseEcon As Integer
        Dim DiffStipRuoloTot96 As Decimal
        Dim Rateo96Econ As Decimal
        mesiclasse96 = MesiEconomici95
        GiorniTotEcon = mesiclasse96 * 30
        MesiTot97 = Mesitotali95 + MesiMancTot95
        GiorniTot = MesiTot97 * 30

        ' Economic route: the same recomputation, extended by the months missing to the next total
        ' change.
        CalcolaPosizStipGiorni(#12/31/1995#, GiorniTot, GiorniTotEcon, MansioneStipendio95, AnnoEcon96, dati, ScattiEcon96, MesiMancTotEcon, MesiMancGiurEcon, DataFinale, StatoPos)
        MesiMatEcon = Mesitotali95 - anniClasse * 12
        DifStipGiurid = ImpStipendi(AnnoEcon96, Mansione96, #12/31/1995#) - ImpStipendi(anniClasse, Mansione96, #12/31/1995#) - ((mesieco95 - ScattiEcon96) * ImportoAffinamento)
        DifstipEcon = ImpFunzione(AnnoEcon96, MansioneFunzione95, #12/31/1995#) - ImpFunzione(anniClasse, MansioneFunzione95, #12/31/1995#)
        DiffStipRuoloTot96 = DifStipGiurid + DifstipEcon
        MesiClasseEcon = (AnnoEcon96 - anniClasse) * 12
        Rateo96Econ = 0
        If MesiClasseEcon > 0 Then
            ' Here the factor is 18 over 12 months: 18 * 1,200,000 * 24 / (72 * 12) = 600,000.
            Rateo96Econ = 18.0 * DiffStipRuoloTot96 * MesiMatEcon / (MesiClasseEcon * 12)
        End If
        DataEco97 = DateAdd("m", MesiMancTot95 - 1, #12/31/1995#)
        ' Equal dates: the legal increment goes to 1996 or 1997, whichever holds the change; a
        ' later change fills neither year.
        If DataEco = DataEco97 Then
            If DataEco <= DateSerial(1996, 12, 31) Then
                Rateo96 = Rateo96Giur
                Incremento96 = DiffStipRuoloTot
                MesiComplessivi96 = CInt(MesiClasseGiur)
                MesiMaturati96 = CInt(MesiMatGiur)
            ElseIf DataEco > DateSerial(1996, 12, 31) And DataEco97 <= DateSerial(1997, 12, 31) Then
                Rateo97 = Rateo96Giur
                Incremento97 = DiffStipRuoloTot
                MesiComplessivi97 = CInt(MesiClasseGiur)
                MesiMaturati97 = CInt(MesiMatGiur)
            End If
        ElseIf DataEco > DataEco97 Then
            If DataEco97 <= DateSerial(1996, 12, 31) Then
                Rateo96 = Rateo96Econ
                Incremento96 = DiffStipRuoloTot96
                MesiComplessivi96 = MesiClasseEcon
                MesiMaturati96 = MesiMatEcon
                If DataEco >= DateSerial(1996, 12, 31) And DataEco <= DateSerial(1997, 12, 31) Then
                    Incremento97 = DiffStipRuoloTot - DiffStipRuoloTot96
                    MesiComplessivi97 = MesiClasseEcon
                    MesiMaturati97 = CInt(MesiMatGiur)
                    If MesiComplessivi97 > 0 Then
                        Rateo97 = 18.0 * Incremento97 * MesiMaturati97 / (MesiComplessivi97 * 12)
                    End If
                End If
            ElseIf DataEco97 > DateSerial(1996, 12, 31) And DataEco97 <= DateSerial(1997, 12, 31) Then
                Rateo97 = Rateo96Econ
                Incremento97 = DiffStipRuoloTot96
                MesiComplessivi97 = MesiClasseEcon
                MesiMaturati97 = MesiMatEcon
            End If
        ElseIf DataEco < DataEco97 Then
            If DataEco <= DateSerial(1996, 12, 31) Then
                Rateo96 = Rateo96Giur
                Incremento96 = DiffStipRuoloTot
                MesiComplessivi96 = CInt(MesiClasseGiur)
                MesiMaturati96 = CInt(MesiMatGiur)
                If DataEco97 >= DateSerial(1996, 12, 31) And DataEco97 <= DateSerial(1997, 12, 31) Then
                    Incremento97 = DiffStipRuoloTot96 - DiffStipRuoloTot
                    MesiComplessivi97 = CInt(MesiClasseGiur)
                    MesiMaturati97 = MesiMatEcon
                    Rateo97 = 18.0 * Incremento97 * MesiMaturati97 / (MesiComplessivi97 * 12)
                End If
            ElseIf DataEco > DateSerial(1996, 12, 31) And DataEco <= DateSerial(1997, 12, 31) Then
                Rateo97 = Rateo96Giur
                Incremento97 = DiffStipRuoloTot
                MesiComplessivi97 = CInt(MesiClasseGiur)
                MesiMaturati97 = CInt(MesiMatGiur)
            End If
        End If
        ' Only a positive rateo with class months is recomputed and written; the 1996 formula
        ' cancels to increment times matured over class months, while the 1997 one keeps 18/12.
        ' Years with nothing due leave their columns unset.
        If Rateo96 > 0 And MesiComplessivi96 > 0 Then
            Rateo96 = 18.0 * Incremento96 * MesiMaturati96 / (MesiComplessivi96 * 18)
            RigaInquadro96("Incremento96") = Incremento96
            RigaInquadro96("MesiMaturati96") = MesiMaturati96
            RigaInquadro96("MesiComplessivi96") = MesiComplessivi96
            RigaInquadro96("Rateo96Annuale") = Rateo96
        End If
        ' rateo 97
        If Rateo97 > 0 And MesiComplessivi97 > 0 Then
            Rateo97 = 18.0 * Incremento97 * MesiMaturati97 / (MesiComplessivi97 * 12)
            RigaInquadro96("Incremento97") = Incremento97
            RigaInquadro96("MesiMaturati97") = MesiMaturati97
            RigaInquadro96("MesiComplessivi97") = MesiComplessivi97
            RigaInquadro96("Rateo97Annuale") = Rateo97
        End If
        delta9596 = Rateo96
        DeltafunzTotale = Rateo97

        Dim DeltaFunz96 As Decimal
        Dim DeltafunzPresunto As Decimal
        DeltaFunz96 = StipendioBaseAttuale96 + Rateo96
        DeltafunzPresunto = StipendioBaseAttuale96 + Rateo96 + Rateo97

        ' Sets FlagInquadramenti on VbAvvioPensione to 1, then accepts the changes made to the
        ' row.
        VbAvvioPensione.FlagInquadramenti = 1
        RigaInquadro96.AcceptChanges()
        Exit Sub

Errinquadramento:
        ' Error 5 is shown and execution resumes after the failing statement. Errors 91 and 430
        ' are shown and 3021 is ignored, and these end the sub.
        Select Case Err.Number
            Case 5 ' ERRORE CHIAMATA NON VALIDA USATA DA DELFUTOT
                ShowError()
                Resume Next
            Case 91, 430
                ShowError()
            Case 3021
            Case Else
                ShowError()
        End Select
    End Sub


End Module
