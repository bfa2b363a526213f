' Rebuilds an employee's career timeline and the derived pension figures, working on shared
' datasets and the DatiAnagrafe object. AggiornaCarriera drives the run: it empties the result
' datasets and validates the dates. It then builds part-time spans in DatiOreGiorno, fills the
' single DatiCalcolati row and copies the worker's ServiziRuolo rows into DatiCarriera. Fixed
' dates are placed through AggiornaDateInCarriera, and roles, classes and hours are then filled
' forward by date. Class steps after 1995 come from PosizioniRetributive through
' TrovaFasciaStipendio. EldazaAggiornaImportiStipendiDaImportimensili reads DatiCalcolati row 0
' and reloads monthly pay to build yearly totals.
Imports Pensioni_2024.VBClassiPensione
Imports System.Globalization
Module VbCarriera
    ''' <summary>
    ''' Fills the single-row tables Date_Calcolate and DatiCalcolati from DatiAnagrafe and the
    ''' pension dates. It returns False, without writing DatiCalcolati, when the age calculation or
    ''' Ricalcola_InDatiUtili fails. AggiornaCarriera and
    ''' EldazaAggiornaImportiStipendiDaImportimensili read row 0 of DatiCalcolati afterwards, so this
    ''' must run first.
    ''' </summary>
    Public Function AggiornaDatiCalcolati(ByRef C_DatePensionamento As ClsDatePensionamento) As Boolean
        Dim DDatapensione As Date
        Dim DDataCess As Date
        Dim d_inizio_ruolo As Date
        Dim D_InizioTFS As Date
        Dim C_Eta As ClsEta

        Dim Da As Integer
        Dim Dm As Integer
        Dim Dgp As Integer
        Dim Dgi As Integer
        Dim J As Integer


        '----------setto date ---------------
        If DsCalcoli.Tables("Date_Calcolate").Rows.Count = 0 Then
            ' Date_Calcolate and DatiCalcolati are kept at one row each: a blank row is added only
            ' when the table is empty, and every value below is written into row 0.
            Dim RTfs As DataRow = DsCalcoli.Tables("Date_Calcolate").Rows.Add()
        End If

        With DsCalcoli.Tables("Date_Calcolate").Rows(0)
            .Item("CodiceDipende") = ""
            .Item("DataCalcoloTFS") = DatiAnagrafe.C_DateTFS_TFR.DataCalcoloTFS
            .Item("DataCalcoloTFR") = DatiAnagrafe.C_DateTFS_TFR.DataCalcoloTFR
            .Item("DataInizioTFR") = DatiAnagrafe.C_DateTFS_TFR.DataInizioTFR
        End With
        ' AcceptChanges marks row 0 as Unchanged, so the table carries no pending edits once the
        ' TFS and TFR dates are in.
        DsCalcoli.Tables("Date_Calcolate").AcceptChanges()

        d_inizio_ruolo = DatiAnagrafe.DataImmissioneEconomica
        DDataCess = DatiAnagrafe.DataCessazioneLavoro
        DDatapensione = DatiAnagrafe.DataPensione
        D_InizioTFS = DatiAnagrafe.DataCalcoloTFS

        ' The cessation date is set on C_DateTFS_TFR first; DataCalcoloTFS is read back from that
        ' same object only afterwards.
        DatiAnagrafe.C_DateTFS_TFR.DataCessazioneLavoro = DDataCess
        D_InizioTFS = DatiAnagrafe.C_DateTFS_TFR.DataCalcoloTFS

        '************** Calcolo età Corretto al 26_04_2023
        C_Eta = CAV_Eta
        ' CAV_Eta is the shared age object. The pension date is assigned to it and
        ' CalcoloEffettuato is checked straight after. A False there, or a failing
        ' Ricalcola_InDatiUtili, returns before DatiCalcolati is written, though Date_Calcolate
        ' has already been updated.
        C_Eta.DataSuccessiva(True) = DatiAnagrafe.DataPensione

        If Not C_Eta.CalcoloEffettuato Then
            Return False
        End If
        If Not DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Ricalcola_InDatiUtili() Then
            Return False
        End If

        ' Every figure below is read from C_Pensione_CalcoliDatiUtili after Ricalcola_InDatiUtili
        ' succeeded, so these reads see freshly recomputed years, months and percentages.
        Da = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataPensioneAnni
        Dm = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataPensioneMesi

        Dim DPen92An As Integer = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine92Anni
        Dim DPen92Me As Integer = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine92Mesi
        Dim DPen94An As Integer = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine94Anni
        Dim DPen94Me As Integer = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine94Mesi
        Dim DPen95An As Integer = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine95Anni
        Dim DPen95Me As Integer = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine95Mesi
        Dim DPenFine2011An As Integer = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine2011Anni
        Dim DPenFine2011Me As Integer = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine2011Mesi
        Dim DPenAnunoFine As Integer = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.PensioneAnniFineAnno
        Dim DPenMeseFine As Integer = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.PensioneMesiFineAnno
        Dim DIRAn As Integer = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.InizioRuoloAnni
        Dim DIRMe As Integer = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.InizioRuoloMesi
        Dim DDCessazioneAn As Integer = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataCessazioneAnni
        Dim DDCessazioneMe As Integer = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataCessazioneMesi
        Dim DMesi92 As Integer = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Mesida92
        Dim DAnniPreruolo As Integer = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.AnniTotaliBuonuscita
        Dim DMesiPreruolo As Integer = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.MesiTotaliBuonuscita
        Dim Etaan As Integer = DatiAnagrafe.EtaAnniDataPensione
        Dim EtaMese As Integer = DatiAnagrafe.EtaMesiDataPensione
        ' The contributive percentage is the one value computed here, from the pension date and
        ' the age in years and months at that date. The other percentages come ready from
        ' C_Pensione_CalcoliDatiUtili.
        Dim PercContrib As Single = ImpPercentualeContributivo(DDatapensione, Etaan, EtaMese, 0)
        Dim PercPen92 As Single = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine92Perc
        Dim PercPen95 As Single = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine95Perc
        Dim PercPenFine2011 As Single = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine2011Perc
        Dim PercRetFineRet As Single = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataPensionePerc
        Dim PercPenRetributivo As Single = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.PercentualeContributivo

        Dim D_AnniPartTime As Integer = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.PartTimeAnni
        Dim D_MesiPartTime As Integer = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.PartTimeMesi

        ' Six or more leftover months round the severance years up and clear the months. So 12
        ' years 7 months becomes 13 years 0 months, while 12 years 5 months stays as it is. Only
        ' the years reach the table, as AnniDibuonuscita.
        If DMesiPreruolo >= 6 Then
            DAnniPreruolo += 1
            DMesiPreruolo = 0
        End If

        Dim DatacontributivoIngresso As Date = DatiAnagrafe.DataInizioContributivo
        Dim Data_Calc_Fine_Retributivo As Date

        ' The retributive period ends the day before the contributive start when that start
        ' follows economic immission; a start of 01/01/2012 gives 31/12/2011. Otherwise it ends on
        ' 31/12/1995. A contributive start after cessation then moves the end back to the
        ' cessation date itself.
        If DatiAnagrafe.DataInizioContributivo > DatiAnagrafe.DataImmissioneEconomica Then
            Data_Calc_Fine_Retributivo = DatacontributivoIngresso.AddDays(-1)
        Else
            Data_Calc_Fine_Retributivo = #12/31/1995#
        End If

        If DatacontributivoIngresso > DDataCess Then
            Data_Calc_Fine_Retributivo = DDataCess
        End If
        ' -1000 marks "no case matched". When the end date equals none of the three Select cases,
        ' both stay negative and the two Fineretributivo columns are not written.
        ' PercPenRetributivo then keeps the value taken from PercentualeContributivo.
        Dim An_Data_Fine_Retributivo As Integer = -1000
        Dim Mese_Data_Fine_Retributivo As Integer = -1000

        ' Cases are tried in order, so a cessation date of exactly 31/12/1995 takes the 1995
        ' figures rather than the cessation ones. An end date of 31/12/2011 (contributive start
        ' 01/01/2012) picks the end-2011 years, months and percentage.
        Select Case Data_Calc_Fine_Retributivo
            Case #12/31/1995#
                Mese_Data_Fine_Retributivo = DPen95Me
                An_Data_Fine_Retributivo = DPen95An
                PercPenRetributivo = PercPen95
            Case #12/31/2011#
                Mese_Data_Fine_Retributivo = DPenFine2011Me
                An_Data_Fine_Retributivo = DPenFine2011An
                PercPenRetributivo = PercPenFine2011
            Case DDataCess
                Mese_Data_Fine_Retributivo = DDCessazioneMe
                An_Data_Fine_Retributivo = DDCessazioneAn
                PercPenRetributivo = PercRetFineRet
        End Select

        ' Roles 13 and 14 start using emoluments at economic immission. Any other role takes the
        ' earliest ServiziRuolo start with role 13 or 14 for the same worker, or 01/01/3000 when
        ' there is none. That far date fails the check against DataPensione further down, so it is
        ' never written to DatiCalcolati.
        Select Case DatiAnagrafe.CodiceMansione(True)
            Case 13, 14
                DatiAnagrafe.DataInizioUsoEmolumenti = DatiAnagrafe.DataImmissioneEconomica
            Case Else
                ' The worker code is spliced into the filter with LIKE, and the rows come back
                ' sorted by datainizio, so element 0 is the earliest matching start.
                Dim Rcorr() As DataRow = DsArcPensDip.Tables("ServiziRuolo").Select("codicelavoratore like '" & DatiAnagrafe.CodiceDipende & "' and (codicemansione = 13 or codicemansione = 14)", " datainizio  ASC")

                If Rcorr.Length > 0 Then
                    DatiAnagrafe.DataInizioUsoEmolumenti = Rcorr(0).Item("DataInizio")
                Else
                    DatiAnagrafe.DataInizioUsoEmolumenti = #1/1/3000#
                End If
        End Select



        '-----------  scrittura valori preliminari
        If DsCalcoli.Tables("DatiCalcolati").Rows.Count = 0 Then
            Dim Rtfs As DataRow = DsCalcoli.Tables("DatiCalcolati").Rows.Add()
        End If

        ' AggiornaCarriera clears DsCalcoli before calling this, so the row filled here is the
        ' freshly added one. Later steps such as the ClasseOggi write and the yearly pay totals
        ' read it as row 0.
        With DsCalcoli.Tables("DatiCalcolati").Rows(0)
            .Item("CodiceDipende") = CodiceDipende
            .Item("DataPensione") = DDatapensione
            .Item("DataCessazione") = DDataCess
            .Item("DataFineRetributivo") = Data_Calc_Fine_Retributivo
            .Item("AnniDibuonuscita") = DAnniPreruolo
            .Item("AnniPensioneFineAnno") = DPenAnunoFine
            .Item("MesiPensioneFineAnno") = DPenMeseFine
            .Item("AnniPensione") = Da
            .Item("MesiPensione") = Dm
            ' Counts below zero are skipped instead of written, so the 92, 94, 95 and part-time
            ' columns keep whatever the row already held. In a freshly added row that is the
            ' column default.
            If DPen92An >= 0 Then
                .Item("AnniPensione92") = DPen92An
            End If
            If DPen92Me >= 0 Then
                .Item("MesiPensione92") = DPen92Me
            End If
            If DPen94An >= 0 Then
                .Item("AnniPensione94") = DPen94An
            End If
            If DPen94Me >= 0 Then
                .Item("MesiPensione94") = DPen94Me
            End If
            .Item("Mesida92") = DMesi92
            If DPen95An >= 0 Then
                .Item("AnniPensione95") = DPen95An
            End If
            If DPen95Me >= 0 Then
                .Item("MesiPensione95") = DPen95Me
            End If
            .Item("AnniPensione2011") = DPenFine2011An
            .Item("MesiPensione2011") = DPenFine2011Me
            .Item("AnniPensioneInizioRuolo") = DIRAn
            .Item("MesiPensioneInizioRuolo") = DIRMe
            .Item("AnniPensioneCessazione") = DDCessazioneAn
            .Item("MesiPensioneCessazione") = DDCessazioneMe
            If An_Data_Fine_Retributivo >= 0 Then .Item("AnniPensioneFineretributivo") = An_Data_Fine_Retributivo
            If Mese_Data_Fine_Retributivo >= 0 Then .Item("MesiPensioneFineretributivo") = Mese_Data_Fine_Retributivo
            If D_AnniPartTime >= 0 Then .Item("AnniPartTime") = D_AnniPartTime
            If D_MesiPartTime >= 0 Then .Item("MesiPartTime") = D_MesiPartTime
            .Item("TipoCalcoloPensione") = DatiAnagrafe.CodiceTipoCalcoloPensione
            .Item("OpzioneTuttoContributivo") = DatiAnagrafe.OpzioneTuttoContributivo
            '21/11/2021
            If C_DatePensionamento.DataPensioneVecchiaia > DataErrata Then
                .Item("DataPensioneVecchiaia") = C_DatePensionamento.DataPensioneVecchiaia
            End If
            If C_DatePensionamento.DataPensioneAnticipata > DataErrata Then
                .Item("DataPensioneAnticipata") = C_DatePensionamento.DataPensioneAnticipata
            End If
            If C_DatePensionamento.DataCompimento65Anni > DataErrata Then
                .Item("DataCompimento65Anni") = C_DatePensionamento.DataCompimento65Anni
            End If
            If C_DatePensionamento.DataPensioneDufficio > DataErrata Then
                .Item("DataPensionedufficio") = C_DatePensionamento.DataPensioneDufficio
            End If
            If C_DatePensionamento.DataPensioneQuota100 > DataErrata Then
                .Item("DataPensioneQuota100") = C_DatePensionamento.DataPensioneQuota100
            End If
            If C_DatePensionamento.Data35AnniOpzioneDonna > DataErrata Then
                .Item("Data35AnniOpzioneDonna") = C_DatePensionamento.Data35AnniOpzioneDonna
            End If
            If C_DatePensionamento.DataEtaOpzioneDonna > DataErrata Then
                .Item("DataEtaOpzioneDonna") = C_DatePensionamento.DataEtaOpzioneDonna
            End If
            If C_DatePensionamento.DataOpzioneDonna > DataErrata Then
                .Item("DataOpzioneDonna") = C_DatePensionamento.DataOpzioneDonna
            End If
            ' The four age columns are written only when the age in years at the pension date is
            ' positive, so a zero age leaves all of them untouched.
            If DatiAnagrafe.EtaAnniDataPensione > 0 Then
                .Item("EtaAnnifineAnno") = DatiAnagrafe.EtaAnnifineAnnoPensione
                .Item("EtaMesifineAnno") = DatiAnagrafe.EtaMesifineAnnoPensione
                .Item("EtaAnniPensione") = DatiAnagrafe.EtaAnniDataPensione
                .Item("EtaMesiPensione") = DatiAnagrafe.EtaMesiDataPensione
            End If

            .Item("DataInizioTFR") = DatiAnagrafe.DataInizioTFR
            .Item("DataInizioContributivo") = DatiAnagrafe.DataInizioContributivo
            ' Only an emolument start before the pension date is kept, which is why the 01/01/3000
            ' value chosen above never reaches the table.
            If DatiAnagrafe.DataInizioUsoEmolumenti < DatiAnagrafe.DataPensione Then
                .Item("DataInizioUsoEmolumenti") = DatiAnagrafe.DataInizioUsoEmolumenti
            End If
            If DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataFigurativaInizioPreruolo > DataErrata Then
                .Item("DataFigurativaInizioPreruolo") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataFigurativaInizioPreruolo
            End If
            '-----------Passaggio ulteriori dati per permettere il calcolo della sostituzione
            .Item("PercPensRet92") = PercPen92
            .Item("PercPensRet95") = PercPen95
            .Item("PercPensRetFine2011") = PercPenFine2011
            .Item("PercPensTotRetFin") = PercRetFineRet
            ' PercPensFineRetributivo holds whichever percentage the Select on the retributive end
            ' date chose: the 1995, end-2011 or cessation one, or the PercentualeContributivo
            ' value when no case matched.
            .Item("PercPensFineRetributivo") = PercPenRetributivo
            .Item("PercContrib") = PercContrib
        End With
        ' Row 0 is accepted as a whole, so AggiornaCarriera and the yearly pay routine read
        ' committed values.
        DsCalcoli.Tables("DatiCalcolati").AcceptChanges()

        Return True
    End Function

    ''' <summary>
    ''' Rebuilds the whole career timeline. It clears the earlier results, validates the personal
    ''' data, computes the part-time periods and the pension dates, then loads ServiziRuolo into
    ''' DatiCarriera. It places the fixed dates and fills roles, classes and hours forward along the
    ''' dates. Errors are shown and the rebuild then returns False.
    ''' </summary>
    Public Function AggiornaCarriera() As Boolean

        '--------------  Calcolo della carriera   -----------------
        '--------------------------------------------------------------
        Dim Stato As Integer
        Dim C_DatePensionamento As ClsDatePensionamento

        ' Any runtime error in the rebuild jumps to the Errore label at the end of the function.
        On Error GoTo Errore
        MsgBar("Aggiorna Carriera ", 1)
        MdiFrmBase.EtiMessaggio.Text = ""

        Dim RcPart As DataRow

        ' Every result dataset is emptied before recomputing, so values from an earlier employee
        ' cannot mix with this one. The CAV_ objects, the report labels and the five Flag
        ' variables are reset in the same pass.
        DsCalcoli.Clear()
        DsPensione.Clear()
        DsCarriera.DatiCarriera.Clear()
        DsResoconti.Clear()

        CAV_CalcoloPensione.AzzeraValoriCalcolati()

        CAV_DatiCalcolati.AzzeraDati()
        FrmResoconti.AzzeraEtichette()

        FlagCalcolaPensione = 0
        FlagCalcolaCarriera = 0
        FlagCalcolaStipendio = 0
        FlagCalcolaBuonuscita = 0
        FlagInquadramenti = 0

        Stato = 1
        ' ControllaCongruenzaValori shows the first problem it finds and returns False. On success
        ' it sets Stato back to 0 through its ByRef argument, and the Stato > 0 test below relies
        ' on that.
        If Not ControllaCongruenzaValori(Stato) Then
            Return False
        End If

        ' The shared pension-date object gets sex, birth date and economic immission before
        ' RicalcolaDatePensione runs. The same instance is then passed to AggiornaDati and
        ' AggiornaDatiCalcolati.
        C_DatePensionamento = CAV_DatePensionamento
        With C_DatePensionamento
            .Sesso(False) = DatiAnagrafe.Sesso
            .C_Eta.DataNascita(True) = DatiAnagrafe.DataNascita
            .DataImmissioneEconomica(False) = DatiAnagrafe.DataImmissioneEconomica
            .RicalcolaDatePensione()
        End With

        '-------- 11/09/2008 calcolo del rapporto ore giorno
        Dim JJ As Integer
        ' CalcolaOreGiorno writes the part-time spans into DsCalcoli's DatiOreGiorno. It runs
        ' after the DsCalcoli.Clear above, so spans from an earlier run are gone.
        If Not CalcolaOreGiorno() Then
            Stato = 2
            MsgBar("Errore nel calcolo delle ore per part Time")
            Return False
        End If
        ' Exit Function returns the Boolean default, False, so every Exit Function in this
        ' function is a failure exit.
        If Stato > 0 Then
            Exit Function
        End If

        ' Same emolument-start rule as in AggiornaDatiCalcolati. It is set here so the value is
        ' already in place before CAV_DatiCalcolati.AggiornaDati runs.
        Select Case DatiAnagrafe.CodiceMansione(True)
            Case 13, 14
                DatiAnagrafe.DataInizioUsoEmolumenti = DatiAnagrafe.DataImmissioneEconomica
            Case Else
                Dim RCorr() As DataRow = DsArcPensDip.Tables("ServiziRuolo").Select("codicelavoratore like '" & DatiAnagrafe.CodiceDipende & "' and (codicemansione = 13 or codicemansione = 14)", " datainizio  ASC")

                If RCorr.Length > 0 Then
                    DatiAnagrafe.DataInizioUsoEmolumenti = RCorr(0).Item("DataInizio")
                Else
                    DatiAnagrafe.DataInizioUsoEmolumenti = #1/1/3000#
                End If
        End Select

        '------------- 24/09/2008 Calcolo date pensionamento
        CAV_DatiCalcolati.AzzeraDati()
        CAV_DatiCalcolati.C_Anagrafe = DatiAnagrafe

        ' CAV_DatiCalcolati is refreshed from DatiAnagrafe first. AggiornaDatiCalcolati then fills
        ' DatiCalcolati row 0, which the ClasseOggi write at the end of this function needs.
        If Not CAV_DatiCalcolati.AggiornaDati(C_DatePensionamento) Then
            MsgBar("ERRORE: Impossibile effettuare aggiornamento DATI Pensione ")
            Stato = 3
            Exit Function
        End If

        If Not AggiornaDatiCalcolati(C_DatePensionamento) Then
            MsgBar("ERRORE: Impossibile effettuare aggiornamento DATI Pensione ")
            Stato = 3
            Exit Function
        End If

        '------------- 24/09/2008 Calcolo date pensionamento
        Dim D_Pen As Date = DatiAnagrafe.DataPensione
        Dim d_imm As Date = DatiAnagrafe.DataImmissioneEconomica
        Dim d_giur As Date = DatiAnagrafe.D_DataImmissioneGiuridica
        Dim Codicedip As String = DatiAnagrafe.CodiceDipende
        Dim Mansio As String = DatiAnagrafe.CodiceMansione(True)
        Dim Obb As Decimal = 0
        Dim iMesi As Integer
        Dim iGg As Integer
        Dim iAnni As Integer
        Dim Ok_Imp As Boolean
        Dim Ok_Denom As Boolean
        Dim Repeat As Integer
        Dim aggiorna As Boolean
        Dim AL As Integer

        ' The span from juridical immission to pension must be 12 to 1000 months. For example, 30
        ' years 4 months gives 364 and passes, while a pension date under a year after immission
        ' stops the rebuild.
        CalcDiffDate(d_giur, D_Pen, iAnni, iMesi, iGg)
        iMesi = iAnni * 12 + iMesi
        If iMesi < 12 Or iMesi > 1000 Then
            MsgBar("ERRORE: Le date sembrano errate")
            Stato = 4
            Return False
        End If

        '--- Calcolo dirigenti e altra amministrazione
        Select Case Mansio
            ' Roles 13, 14, 30, 31 and 32 leave here while DatiCarriera is still empty, since it
            ' was cleared above, so their timeline is built from the fixed dates alone.
            Case 13, 14, 30, 31, 32
                MdiFrmBase.EtiMessaggio.Text = "Per il calcolo dei dirigenti e/o altra amministrazione pubblica è necessario inserire gli emolumenti ricevuti"
                Return AggiornaCarriera_Dirigenti_AltraAmm()
        End Select

        '------------  Scrittura data preruolo
        '----------------------------------
        Dim DataIni As Date = #12/31/1995#.AddDays(1)
        If d_imm > #12/31/1995# Then
            DataIni = d_imm
        End If

        '--------- 28/09/2008 - Verifica Immissione in ruolo
        Dim DvServizi As DataView = New DataView(DsArcPensDip.Tables("ServiziRuolo"))
        DvServizi.RowFilter = "codicelavoratore like '" & Codicedip & "'"
        DvServizi.Sort = " datainizio  ASC"
        If DvServizi.Count = 0 Then
            MsgBar("Errore: mancano i dati relativi alla carrera")
            Return False
        End If
        '-------- Inserimento date fittizie e raccolta dati su immissione
        '------------------------------------------------------------------------
        '   DvServizi.Count =1 solo se non è stata precedentemente memorizzata
        '   se già memorizzata acquisisce i dati ma non verifica le decorrenze
        '   e le mansioni possedute
        If d_imm < #12/31/1995#.AddYears(-1) Then
            ' For an immission before 31/12/1994, the worker's ServiziRuolo rows must include one
            ' starting 01/01/1996. DvServizi is sorted by datainizio, so Find looks that date up
            ' directly.
            Dim Rif As Integer = DvServizi.Find(#12/31/1995#.AddDays(1))
            If Rif < 0 Then
                'Vado a vedere se ci sono le date di caso particolare  (101 solo giuridica 104 passag. ruolo)
                '----------------  Gestione caso particolare (giuridico all'uscita dal comando)
                Dim Rd1 As Date
                Dim Rd2 As Date
                ' When that row is missing, the view is re-sorted by CodiceMotivazione to look for
                ' codes 101, 104 and 110. A code-110 row dated 01/01/1996 is added to ServiziRuolo
                ' when 101 and 104 exist, 110 does not, the 101 start is before 1996 and the 104
                ' start is after 1995. It copies class, role, hours and amounts from the 101 row.
                DvServizi.Sort = " CodiceMotivazione  ASC"
                Dim CAS As Integer = DvServizi.Find(101)
                Dim CPR As Integer = DvServizi.Find(104)
                Dim CMS As Integer = DvServizi.Find(110)
                ' CPR > CAS compares positions in the code-sorted view. CMS < 0 stops the row from
                ' being added again on a later run, once a 110 row exists.
                If CAS >= 0 And CPR > CAS And CMS < 0 Then
                    Rd1 = CDate(DvServizi(CAS)("DataInizio"))
                    Rd2 = CDate(DvServizi(CPR)("DataInizio"))
                    If Rd1 < #12/31/1995# And Rd2 > #12/31/1995# Then
                        Dim Ri As DataRow = DsArcPensDip.ServiziRuolo.NewRow
                        Ri("CodiceLavoratore") = DvServizi(CAS)("CodiceLavoratore")
                        Ri("CodiceMotivazione") = 110
                        Ri("DataInizio") = #12/31/1995#.AddDays(1)
                        Ri("NomeClasseStipendio") = DvServizi(CAS)("NomeClasseStipendio")
                        Ri("AnnoClasseStipendio") = DvServizi(CAS)("AnnoClasseStipendio")
                        Ri("PosizioneStipendio") = DvServizi(CAS)("PosizioneStipendio")
                        Ri("NomeMansione") = DvServizi(CAS)("NomeMansione")
                        Ri("CodiceMansione") = DvServizi(CAS)("CodiceMansione")
                        Ri("OrarioSvolto") = DvServizi(CAS)("OrarioSvolto")
                        Ri("OreAggiuntive") = DvServizi(CAS)("OreAggiuntive")
                        Ri("ImportoAdPersonam") = DvServizi(CAS)("ImportoAdPersonam")
                        Ri("ImportoAggiuntivoPensione") = DvServizi(CAS)("ImportoAggiuntivoPensione")
                        ' The new row matches DvServizi's worker filter, so it shows up in the
                        ' view and the retry below can find it.
                        DsArcPensDip.ServiziRuolo.Rows.Add(Ri)
                        DsArcPensDip.ServiziRuolo.AcceptChanges()
                    End If
                End If

                ' The sort is put back to datainizio and the lookup repeated. If there is still no
                ' 01/01/1996 row, the rebuild stops with a message.
                DvServizi.Sort = " datainizio  ASC"
                Rif = 0

                Rif = DvServizi.Find(#12/31/1995#.AddDays(1))
                If Rif < 0 Then
                    MsgBar("ERRORE: E' necessario inserire la data di inizio 1996")
                    Return False
                End If
            End If
        End If

        '---------- Creazione datiCarriera Vuota
        DsCarriera.Tables("DatiCarriera").DefaultView.Sort = "DataCorrente Asc"

        ' Each ServiziRuolo row of the worker becomes one DatiCarriera row, copied in start-date
        ' order.
        Dim Sel As String = "codiceLavoratore like '" & Codicedip & "'"
        Dim Srt As String = " datainizio  ASC"
        Dim Rc() As DataRow = DsArcPensDip.Tables("ServiziRuolo").Select(Sel, Srt)

        Dim CodMot As Integer
        If Rc.Length > 0 Then
            For Each Rbp As DataRow In Rc
                Dim R As DataRow = DsCarriera.Tables("DatiCarriera").NewRow

                ' A null CodiceMotivazione becomes 100. A row starting on the juridical immission
                ' date is recoded 101 whatever its stored code, so the later 101 lookups land on
                ' the immission row.
                If Not Rbp.IsNull("CodiceMotivazione") Then
                    CodMot = CInt(Rbp("CodiceMotivazione"))
                    If Rbp("DataInizio") = d_giur Then
                        CodMot = 101
                    End If
                Else
                    CodMot = 100
                End If

                R("CodiceDipende") = Rbp("CodiceLavoratore")
                R("CodiceMotivazione") = CodMot
                R("DataCorrente") = Rbp("DataInizio")
                R("NomeClasseStip") = Rbp("NomeClasseStipendio")
                R("AnnoClasseStip") = Rbp("AnnoClasseStipendio")
                R("ScattoStip") = Rbp("PosizioneStipendio")
                R("NomeMansione") = Rbp("NomeMansione")
                R("MansioneStipendio") = Rbp("CodiceMansione")
                R("OreFatte") = Rbp("OrarioSvolto")
                R("OreAggiuntive") = Rbp("OreAggiuntive")
                R("ImportoAdPersonam") = Rbp("ImportoAdPersonam")
                R("ImportoAggiuntivoPensione") = Rbp("ImportoAggiuntivoPensione")

                DsCarriera.Tables("DatiCarriera").Rows.Add(R)
                DsCarriera.Tables("DatiCarriera").AcceptChanges()
            Next
        Else
            MsgBar("Aggiorna Carriera - E' necessario inserire i servizi utili allo Stipendio, ")
            Return False
        End If

        '----------- 8/10/2008
        If Not CompletaCarriera() Then
            Stato = 4
            MsgBar("Dati sulla carriera errati, ")
            Return False
        End If

        ' inserimento delle date fisse   (cessazione, pensione, fine calcolo retributivo,tfr

        Dim DvCarriera As New DataView
        ' DvCarriera is a date-sorted view over DatiCarriera, shared by the fill steps below. Any
        ' code-30 rows that CompletaCarriera added are already in it.
        DvCarriera.Table = DsCarriera.Tables("DatiCarriera")
        DvCarriera.Sort = "DataCorrente Asc"

        '-----------  29-11-2008
        Dim DataCorrente As Date

        ' AggiornaDateInCarriera deletes rows that sort before the first code-101 row, so 101 is
        ' placed first. If a 101 row already exists on another date, the call only reports the
        ' clash.
        DataCorrente = DatiAnagrafe.DataImmissioneGiuridica
        AggiornaDateInCarriera(DataCorrente, 101, 0)
        CAV_DatiCalcolati.DataImmissione = DatiAnagrafe.DataImmissioneGiuridica

        DataCorrente = DatiAnagrafe.DataCalcoloStipendio
        AggiornaDateInCarriera(DataCorrente, 2, 0)

        ' TipoCalcoloEspero 0 puts code 3 at the pension date and 27 at cessation; DateValue keeps
        ' only the date part. Value 1 places code 47 instead, and any other value places none of
        ' these.
        Select Case DatiAnagrafe.TipoCalcoloEspero
            Case 0
                'IN INQUADRAMENTI non è memorizzata la data di pensione ne di cessazione (02/03/2023)
                DataCorrente = DateValue(DatiAnagrafe.DataPensione)
                AggiornaDateInCarriera(DataCorrente, 3, 0)
                DataCorrente = DateValue(DatiAnagrafe.DataCessazioneLavoro)
                AggiornaDateInCarriera(DataCorrente, 27, 0)
            Case 1
                'Se il calcolo è tramite aspettativa si prende la data massima di permanenza in servizio
                '  data massima è =   65 anni +sei mesi tolleranza
                Dim DataDomandad As Date = DatiAnagrafe.DataNascita
                Dim DataDomandaA As Date = DatiAnagrafe.DataCalcoloStipendio
                Dim A1 As Integer = DateDiff("m", DataDomandad, DataDomandaA)
                Dim Maggiornamento As Integer = 780 - A1
                DataDomandaA = DateAdd("m", Maggiornamento, DataDomandaA)
                Dim AnnoCorrente As Integer = Year(DataDomandaA)
                DataCorrente = DateSerial(AnnoCorrente, 9, 1)
                AggiornaDateInCarriera(DataCorrente, 47, 0)
        End Select

        '-----------  Collocazione in carriera delle date di pensionamento
        DataCorrente = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataPensioneAnticipata_Q100

        ' The early pension date (code 50) is placed only when it is later than economic
        ' immission.
        If DataCorrente > DatiAnagrafe.DataImmissioneEconomica Then
            AggiornaDateInCarriera(DataCorrente, 50, 0)
        End If

        ' The old-age date (code 49) is placed only for a birth date after 01/01/1930. A gap of
        ' over 35 calendar years between old-age and early dates only raises a warning, and the
        ' rebuild goes on.
        If DatiAnagrafe.DataNascita > DateSerial(1930, 1, 1) Then
            DataCorrente = DatiAnagrafe.DataPensioneVecchiaia
            AggiornaDateInCarriera(DataCorrente, 49, 0)
            If Math.Abs(DateDiff("yyyy", DatiAnagrafe.DataPensioneVecchiaia, DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataPensioneAnticipata_Q100)) > 35 Then
                MsgBar("Attenzione: Le date di pensionamento di anzianità e di vecchiaia potrebbero essere errate , (AggionrCarriera)")
            End If
        Else
            MsgBar("Attenzione: La data di nascita sembra errata - Ricalcolo carriera")
        End If

        ' Code 45 marks the TFR start only when TipoCalcoloTFS_TFR is 1.
        If DatiAnagrafe.TipoCalcoloTFS_TFR = 1 Then
            DataCorrente = DatiAnagrafe.DataInizioTFR
            AggiornaDateInCarriera(DataCorrente, 45, 0)
        End If

        '------------  Aggiornamento della mansione che ha inizio la data giuridica della pensione
        DvCarriera.Sort = "Codicemotivazione"
        ' The view is re-sorted by code to reach the 101 row and give it the current role.
        ' AggiornaMansioneInCarriera seeds its fill from that row's role.
        Dim IndM As Integer = DvCarriera.Find("101")
        If IndM >= 0 Then
            DvCarriera(IndM)("MansioneStipendio") = DatiAnagrafe.CodiceMansione(True)
        End If
        '----------  29/06/2009
        'Aggiornamento mansioni
        If AggiornaMansioneInCarriera(DvCarriera) = False Then
            Stato = 2
            MsgBar("Errore nel calcolo delle mansioni in carriera")
            Exit Function
        End If
        ' This runs after the role fill, which also writes OreMansione from TabMansione and fills
        ' MansioneStipendio on every row. AggiornaOreInCarriera reads both, so the role fill must
        ' come first.
        If AggiornaClassi(DvCarriera) = False Then
            Stato = 2
            MsgBar("Errore nel calcolo delle classi in carriera")
            Exit Function
        End If

        '-----   Aggiornamento delle ore fatte
        If Not AggiornaOreInCarriera(DvCarriera) Then
            Stato = 5
            MsgBar("Errore nel calcolo delle ore mansione")
            Return False
        End If

        '-----   Aggiornamento delle ore aggiuntive
        If Not AggiornaOreAggiuntive(DvCarriera) Then
            Stato = 6
            MsgBar("Errore nel calcolo delle ore mansione")
            Return False
        End If

        MsgBar("")
        '------------- 02/12/2009  Memorizzo la classe alla data di cessazione
        Dim RCb() As DataRow = DsCarriera.Tables("DatiCarriera").Select("CodiceMotivazione = 27")
        ' The class year of the cessation row (code 27) is copied to DatiCalcolati row 0 as
        ' ClasseOggi. When no code-27 row exists, ClasseOggi is left unwritten.
        If RCb.Length > 0 Then
            Dim Anni As Integer = RCb(0).Item("AnnoclasseStip")
            With DsCalcoli.Tables("DatiCalcolati").Rows(0)
                .Item("ClasseOggi") = Anni
            End With
            DsCalcoli.Tables("DatiCalcolati").AcceptChanges()
        End If

        Return True
' Any runtime error is shown, and the rebuild then stops and returns False.
Errore:
        ShowError()
        Return False

    End Function

    ''' <summary>
    ''' Builds the timeline for roles 13, 14 and 30 to 32 from fixed dates only. Called from
    ''' AggiornaCarriera, it works on a DatiCarriera that was just cleared. It places the same dates
    ''' as the main path, except that cessation gets code 127 and the early date skips the immission
    ''' check. It then fills roles and sets class year, step and additional hours to 0, and class
    ''' name to "nd", on every row. A failing role fill returns False.
    ''' </summary>
    Public Function AggiornaCarriera_Dirigenti_AltraAmm() As Boolean

        '--------------  Calcolo della carriera   -----------------
        '--------------------------------------------------------------
        Dim Flag As Boolean
        Dim Stato As Integer = 0

        Dim DvCarriera As New DataView
        DvCarriera.Table = DsCarriera.Tables("DatiCarriera")
        DvCarriera.Sort = "DataCorrente Asc"

        Dim DataCorrente As Date

        DataCorrente = DatiAnagrafe.DataImmissioneGiuridica
        AggiornaDateInCarriera(DataCorrente, 101, 0)

        DataCorrente = DatiAnagrafe.DataCalcoloStipendio
        AggiornaDateInCarriera(DataCorrente, 2, 0)

        Select Case DatiAnagrafe.TipoCalcoloEspero
            Case 0
                'In inquadramento si considera la fine servizio come data errata e la data di pensionamento è memorizzata (02/03/2023)
                DataCorrente = DateValue(DatiAnagrafe.DataPensione)
                AggiornaDateInCarriera(DataCorrente, 3, 0)

                DataCorrente = DateValue(DatiAnagrafe.DataCessazioneLavoro)
                AggiornaDateInCarriera(DataCorrente, 127, 0)
            Case 1
                'Se il calcolo è tramite aspettativa si prende la data massima di permanenza in servizio
                '  data massima è =   65 anni +sei mesi tolleranza
                Dim DataDomandad As Date = DatiAnagrafe.DataNascita
                Dim DataDomandaA As Date = DatiAnagrafe.DataCalcoloStipendio
                Dim A1 As Integer = DateDiff("m", DataDomandad, DataDomandaA)
                Dim Maggiornamento As Integer = 780 - A1
                DataDomandaA = DateAdd("m", Maggiornamento, DataDomandaA)
                Dim AnnoCorrente As Integer = Year(DataDomandaA)
                DataCorrente = DateSerial(AnnoCorrente, 9, 1)
                AggiornaDateInCarriera(DataCorrente, 47, 0)
        End Select

        If DatiAnagrafe.DataNascita > DateSerial(1930, 1, 1) Then
            DataCorrente = DatiAnagrafe.DataPensioneVecchiaia
            AggiornaDateInCarriera(DataCorrente, 49, 0)

            DataCorrente = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataPensioneAnticipata_Q100
            AggiornaDateInCarriera(DataCorrente, 50, 0)
        Else
            MsgBox("Attenzione: La data di nascita sembra errata", MsgBoxStyle.Critical, "Ricalcolo carriera")
        End If

        If DatiAnagrafe.TipoCalcoloTFS_TFR = 1 Then
            DataCorrente = DatiAnagrafe.DataInizioTFR
            AggiornaDateInCarriera(DataCorrente, 45, 0)
        End If

        '------------  Aggiornamento della mansione che ha inizio la data giuridica della pensione
        DvCarriera.Sort = "Codicemotivazione"
        Dim IndM As Integer = DvCarriera.Find("101")
        If IndM >= 0 Then
            DvCarriera(IndM)("MansioneStipendio") = DatiAnagrafe.CodiceMansione(True)
        End If
        '----------  29/06/2009
        'Aggiornamento mansioni
        If AggiornaMansioneInCarriera(DvCarriera) = False Then
            Stato = 2
            MsgBar("Errore nel calcolo delle mansioni in carriera")
            Exit Function
        End If
        ' The rows are edited through the table and ended with EndEdit, without AcceptChanges, so
        ' they are left in the Modified state.
        For Each Rc As DataRow In DvCarriera.Table.Rows
            Rc.Item("annoClasseStip") = 0
            Rc.Item("NomeClassestip") = "nd"
            Rc.Item("Scattostip") = 0
            Rc.Item("oreaggiuntive") = 0
            Rc.EndEdit()
        Next
        Return True

    End Function


    ''' <summary>
    ''' Returns in RigaCorrente the QueCompensiMensiliTotali rows covering DataIniziale to
    ''' DataFinale. The range runs from the latest period starting on or before DataIniziale up to,
    ''' but not including, the first period starting after DataFinale, or to the end when none does.
    ''' The last row of the first Select is taken as the latest earlier period, so this relies on
    ''' rows coming back in DataInizio order. With no earlier period, it shows a message and returns
    ''' False.
    ''' </summary>
    Private Function CercaDatePeriodi(ByRef RigaCorrente() As DataRow, ByVal DataIniziale As Date, ByVal DataFinale As Date)
        'apro l'oggetto Importo Stipendiale sui periodi
        Dim DCP As Date = DateSerial(1, 1, 1)
        Dim DataIniPrec As Date = DCP
        Dim DataFinPrec As Date = DCP
        Dim Selezionati() As DataRow

        'QueCompensiMensiliTotali
        Dim Srt As String = ""
        ' DataTable filter expressions read #...# dates as month/day/year, so the date is
        ' formatted with the invariant culture rather than the user's locale.
        Srt = "Datainizio < = #" & DataIniziale.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) & "#"

        Selezionati = DsArcPensDip.Tables("QueCompensiMensiliTotali").Select(Srt)
        Dim RRC As DataRow
        If Selezionati.Length > 0 Then
            Dim Index As Integer = Selezionati.Length - 1
            DataIniPrec = Selezionati(Index).Item("DataInizio")

        Else
            MsgBox("Mancano gli importi precedenti a: '" & CStr(DataIniziale) & "'", MsgBoxStyle.Critical, "Attenzione: Errore")
            Return False
        End If


        Srt = "Datainizio > #" & DataFinale.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) & "#"
        Selezionati = DsArcPensDip.Tables("QueCompensiMensiliTotali").Select(Srt)
        If Selezionati.Length > 0 Then
            DataFinPrec = Selezionati(0).Item("DataInizio")
        End If


        '----------     30/09/2008  selezione dei periodi compresi
        If DataIniPrec <= DataIniziale And DataFinPrec >= DataFinale Then
            ' DCP (01/01/0001) also stands for "no later period found", and in that case the
            ' open-ended second filter is chosen. Example: periods from 01/07/2019 and 01/04/2020
            ' with no later one select both rows for a window starting 01/01/2020.
            Srt = "Datainizio > = #" & DataIniPrec.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) & "# and Datainizio < #" & DataFinPrec.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) & "#"
        ElseIf DataIniPrec <= DataIniziale And DataFinPrec = DCP Then
            Srt = "Datainizio > = #" & DataIniPrec.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) & "#"
        End If


        RigaCorrente = DsArcPensDip.Tables("QueCompensiMensiliTotali").Select(Srt)
        If RigaCorrente.Length >= 0 Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Inserts a row with code IndiceMotivo at DataCor into DatiCarriera and keeps the table free
    ''' of rows before the immission row. Rejected or redundant requests only show a message and
    ''' return. Stato is passed ByVal, so the values set inside never reach the caller.
    ''' </summary>
    Public Sub AggiornaDateInCarriera(ByVal DataCor As Date, ByVal IndiceMotivo As Integer, Optional ByVal Stato As Integer = 0)
        Dim DataInizioPensione As Date
        Dim DataCessazione As Date
        Dim CarLavoro As String
        '------- Controllo parametri in entrata
        On Error GoTo Errore

        ' Accepted dates run from after 01/01/1960 to 01/01/2050 inclusive. Negative codes are
        ' refused.
        Dim Datamin As Date = DateSerial(1960, 1, 1)
        If DataCor <= Datamin Then
            MsgBar("Errore: La data sembra errata, troppo bassa")
            Stato = -1
            Exit Sub
        End If

        If DataCor > DateSerial(2050, 1, 1) Then
            MsgBar("Errore: La data sembra errata, troppo alta")
            Stato = -1
            Exit Sub
        End If

        If IndiceMotivo < 0 Then
            MsgBar("Errore: Le motivazioni sembrano errate")
            Stato = -1
            Exit Sub
        End If

        '-----------8/10/2008  inserimento motivazione 
        Dim DVC As DataView = New DataView
        DVC.Table = DsCarriera.Tables("DatiCarriera")
        DVC.AllowEdit = True
        DVC.Sort = "CodiceMotivazione"
        ' An existing row with the same code decides first. A 101 row is never moved and must
        ' match the date. Rows with codes 2, 3, 4, 7, 15 and 18 to 22 are deleted, so the marker
        ' moves to the new date and each of these codes keeps one row. Other codes may appear more
        ' than once.
        Dim Index As Integer = DVC.Find(IndiceMotivo)
        If Index >= 0 Then
            Select Case IndiceMotivo
                Case 101
                    ' in questo caso la data deve essere la stessa altrimenti segnala errore
                    If DataCor <> DVC(Index)("Datacorrente") Then
                        MsgBar("Errore: Presenti due date di immissione in ruolo")
                        Exit Sub
                    End If
                    Exit Sub

                Case 2, 3, 4, 7, 15, 18, 19, 20, 21, 22
                    DVC(Index).Delete()
                    DVC.Table.AcceptChanges()
            End Select
        End If
        DVC.Sort = "DataCorrente ASC"

        ' The lower bound comes from the first row when its code is 101 or 18, and the upper bound
        ' from the last row when its code is 3. Otherwise the bound stays at the Date default,
        ' 01/01/0001, and the checks below skip it because it is not after 01/01/1960.
        If DVC.Count <> 0 Then
            Dim RifCod As Integer = DVC(0)("CodiceMotivazione")
            If RifCod = 101 Or RifCod = 18 Then DataInizioPensione = CDate(DVC(0)("DataCorrente"))

            RifCod = DVC(DVC.Count - 1)("CodiceMotivazione")
            If RifCod = 3 Then DataCessazione = CDate(DVC(DVC.Count - 1)("DataCorrente"))
        End If

        'inserimento di codice la cui data deve essere compresa fra ImmissioneRuolo e data
        If DataCessazione > Datamin And DataCor > DataCessazione Then
            ' Codes 49 and 50 may fall after the code-3 row. Any other code dated after it is
            ' refused.
            If IndiceMotivo <> 49 And IndiceMotivo <> 50 Then
                MsgBar("Attenzione: La data corrente è successiva alla data di pensionamento")
                Exit Sub
            End If
        End If
        '                     Immissione Ruolo (codice 101) oppure inizio preruolo (codice 18)
        If DataInizioPensione > Datamin And DataCor < DataInizioPensione Then
            MsgBar("Attenzione: La data corrente è precedente alla data di immissione in ruolo")
            Exit Sub
        End If

        If DVC.Count = 0 Then GoTo Aggiungi

        '   Ricerca la data uguale
        Index = -1
        ' A row on the same date decides the outcome. The same code, or 41 or 45 meeting 46,
        ' leaves it as it is. Code 50 meeting 3 keeps the 3, while 50 meeting any other code
        ' overwrites that code. Combinations not handled here fall through and add a second row on
        ' that date.
        Index = DVC.Find(DataCor)
        If Index >= 0 Then
            '     aggiorno la data uguale
            If IndiceMotivo = DVC(Index)("Codicemotivazione") Then
                Exit Sub
            ElseIf IndiceMotivo = 41 And DVC(Index)("Codicemotivazione") = 46 Then
                Exit Sub
            ElseIf IndiceMotivo = 45 And DVC(Index)("Codicemotivazione") = 46 Then
                Exit Sub
            ElseIf IndiceMotivo = 50 And DVC(Index)("Codicemotivazione") = 3 Then
                DVC.Table.AcceptChanges()
                Exit Sub
            ElseIf IndiceMotivo = 50 And DVC(Index)("Codicemotivazione") <> 3 Then
                DVC(Index)("Codicemotivazione") = IndiceMotivo
                DVC.Table.AcceptChanges()
                Exit Sub
            ElseIf IndiceMotivo = 3 And DVC(Index)("Codicemotivazione") Then
                DVC(Index)("Codicemotivazione") = IndiceMotivo
                DVC(Index)("Motivazione") = CarLavoro
                Exit Sub
            End If
        Else
            '             Inserimento di un nuovo elemento in carriera con le condizioni controllate

        End If

Aggiungi:
        Dim Ri As DataRowView
        ' AddNew through the view and EndEdit commit the row with only worker, code and date set.
        ' The fill-forward routines supply role, class and hours later.
        Ri = DVC.AddNew
        Ri("CodiceDipende") = DatiAnagrafe.CodiceDipende
        Ri("CodiceMotivazione") = IndiceMotivo
        Ri("DataCorrente") = DataCor
        Ri.EndEdit()
        DVC.Table.AcceptChanges()

        ' Sorted by date and then code, rows ahead of the first 101 are deleted one by one.
        ' Deleted rows drop out of the view at once, so DVC(0) moves to the next row. With no 101
        ' row at all, this empties the table.
        DVC.Sort = "DataCorrente ASC, CodiceMotivazione"
        Dim RifMot As Integer
        ' elimina gli elementi che precedono l'immissione in ruolo (codice 101)
        Do While DVC.Count > 0
            RifMot = DVC(0)("CodiceMotivazione")
            If RifMot = 101 Then Exit Do
            DVC(0).Delete()
        Loop
        DVC.Table.AcceptChanges()
        Exit Sub

Errore:
        ' Error 5 resumes silently, and any other error is shown first. Both resume at the next
        ' statement, so a failing step is skipped rather than ending the call.
        Select Case Err.Number
            Case 5
                Resume Next
        End Select
        ShowError()
        Resume Next

    End Sub
    ''' <summary>
    ''' Splits the retributive period into spans of constant part-time ratio. Each span becomes a
    ''' DatiOreGiorno row with its dates, 360-day count, hours worked and role hours. With
    ''' ServiziRuolo rows present, roles 13 and 14 and calculation type "C" return True without
    ''' writing anything. Fewer than two rows after the additions below returns False.
    ''' </summary>
    Public Function CalcolaOreGiorno() As Boolean
        Dim GG As Integer
        Dim MM As Integer
        Dim AA As Integer
        Dim RCr As DataRow
        Dim Data_inizio As Date
        Dim RifoNew As Single
        Dim Giorni As Long
        '-----------  26/04/2016 Controllo solo dirigenti
        If DsArcPensDip.Tables("ServiziRuolo").Rows.Count = 0 Then
        Else
            If DatiAnagrafe.CodiceMansione(True) = 13 Or DatiAnagrafe.CodiceMansione(True) = 14 Then
                Return True
            End If
            If DatiAnagrafe.CodiceTipoCalcoloPensione = "C" Then
                Return True
            End If
        End If


        '-----------------  Leggo i valori delle ore sulla mansione
        Dim DataInizioPeriodo As Date
        Dim OreFatte As Integer
        ' Both locals hold the day before the contributive start: 01/01/2012 gives 31/12/2011. No
        ' span runs past that day.
        Dim DataPensione As Date = DatiAnagrafe.DataInizioContributivo.AddDays(-1)
        Dim Data_Calc_Fine_Retributivo As Date = DatiAnagrafe.DataInizioContributivo.AddDays(-1)

        Dim DataImmissioneEconomica As Date = DatiAnagrafe.DataImmissioneEconomica
        Dim Rif As Single
        Dim dvr As DataView = New DataView(DsArcPensDip.Tables("ServiziRuolo"))
        dvr.RowFilter = "codicelavoratore like '" & DatiAnagrafe.CodiceDipende & "'"
        dvr.Sort = "DataInizio  ASC"

        ' ToTable copies the worker's rows into a new table, so the synthetic rows added below
        ' never reach ServiziRuolo itself.
        Dim DTR As DataTable = dvr.ToTable

        Dim DVR1 As DataView = New DataView(DTR)
        DVR1.Sort = "DataInizio Asc"

        Dim OreMans As Integer

        Try
            OreMans = Oremansione(DatiAnagrafe.CodiceMansione(True))
            ' The synthetic 101 row sets hours worked equal to role hours, so the span from
            ' economic immission counts as full time until a row with another ratio.
            Dim Rgn As DataRow = DVR1.Table.NewRow
            Rgn.Item("codiceLavoratore") = DatiAnagrafe.CodiceDipende
            Rgn.Item("codiceMotivazione") = 101
            Rgn.Item("DataInizio") = DatiAnagrafe.DataImmissioneEconomica
            Rgn.Item("CodiceMansione") = DatiAnagrafe.CodiceMansione(True)
            Rgn.Item("Oremansione") = OreMans
            Rgn.Item("Orariosvolto") = OreMans
            Rgn.Item("AnnoClasseStipendio") = 0
            Rgn.Item("posizionestipendio") = 0
            DVR1.Table.Rows.Add(Rgn)
            DVR1.Table.AcceptChanges()
        Catch ex As DuplicateNameException
            MsgBar("Data Immissione in ruolo presente")
        Catch EX1 As Exception
            MostraErrore(EX1, " Inserimento data Immissione - Errore in calcolo part-time")
        End Try


        Rif = -1
        Dim FlagArr As Boolean = False

        '22/02/2022 inserimento riga finale uguale all'ultima
        For Each rigaArr As DataRow In DVR1.ToTable().Rows
            Rif += 1
            If rigaArr.Item("DataINizio") > DataPensione Then
                FlagArr = True
                Exit For
            End If
        Next

        ' Rif ends at the first row starting after the cutoff, or at the last row when none does.
        ' Only in that second case is a closing code-27 row added at the cutoff, copying role,
        ' hours and class from the last row.
        If FlagArr = False Then
            Dim Rinizio As DataRow = DVR1.Table.NewRow()
            Rinizio.Item("CodiceLavoratore") = DatiAnagrafe.CodiceDipende
            Rinizio.Item("DataInizio") = DataPensione
            Rinizio.Item("CodiceMansione") = DVR1.Item(Rif).Item("CodiceMansione")
            Rinizio.Item("Oremansione") = DVR1.Item(Rif).Item("Oremansione")
            Rinizio.Item("Orariosvolto") = DVR1.Item(Rif).Item("Orariosvolto")
            Rinizio.Item("AnnoClasseStipendio") = DVR1.Item(Rif).Item("AnnoClasseStipendio")
            Rinizio.Item("codiceMotivazione") = 27
            Rinizio.Item("posizionestipendio") = DVR1.Item(Rif).Item("posizionestipendio")

            DVR1.Table.Rows.Add(Rinizio)
            DVR1.Table.AcceptChanges()
        End If

        ' One row cannot form a span, so the scan below needs at least two.
        If DVR1.Count <= 1 Then
            Dim ErM As String = "Calcolo ore partime: Errore, Mancano i dati di carriera"
            MsgBar(ErM, 0)
            Return False
        End If

        Dim I1 As Integer = 1
        Dim IC As Integer = DVR1.Count
        Dim IF1 As Integer = IC - 1

        ' 27-10-2010  Calcolo per part time
        Dim JJ As Integer = 0

        Try
            Do
                ' Each outer pass opens a span at row JJ, or at economic immission when the first
                ' row is not 101. Hours worked are clamped to the role hours, and zero or less
                ' counts as full time, so 0 of 18 gives ratio 1.
                If JJ = 0 And DVR1(0)("codiceMotivazione") <> 101 Then
                    DataInizioPeriodo = DataImmissioneEconomica
                Else
                    DataInizioPeriodo = DVR1(JJ).Item("DataInizio")
                End If

                OreMans = DVR1(JJ).Item("Oremansione")
                OreFatte = DVR1(JJ).Item("Orariosvolto")
                If OreFatte > OreMans Then
                    OreFatte = OreMans
                ElseIf OreFatte <= 0 Then
                    OreFatte = OreMans
                End If

                Dim Rapporto As Single
                Rapporto = OreFatte / OreMans

                ' The inner loop moves JJ past rows with the same ratio. It stops at a ratio
                ' change, at code 49, at a row after the old-age date, or at the last row.
                Do
                    JJ += 1
                    If JJ < (DVR1.Count - 1) Then

                        '-----  08/03/2010 gestione interruzione part time inseriti 
                        Dim Cmotivo As Integer = DVR1(JJ).Item("CodiceMotivazione")
                        Dim Fatte As Integer = DVR1(JJ).Item("OrarioSvolto")
                        Dim Oreman As Integer = DVR1(JJ).Item("OreMansione")
                        Dim RapportoNew As Single = Fatte / Oreman

                        If Rapporto <> RapportoNew Or DVR1(JJ).Item("codiceMotivazione") = 49 Then Exit Do

                        If DVR1(JJ).Item("DataInizio") > DatiAnagrafe.DataPensioneVecchiaia Then
                            Exit Do
                        End If
                    Else
                        Exit Do
                    End If
                Loop

                ' With I1 = 1 the span ends the day before row JJ. A row after the cutoff ends it
                ' at the cutoff, and the last row ends it on that row's date; both set I1 = 0.
                ' Example: a span from 01/09/2000 whose ratio changes at 01/09/2005 gets DataFine
                ' 31/08/2005.
                If DVR1(JJ).Item("DataInizio") > DataPensione Then
                    Data_inizio = DataPensione
                    I1 = 0
                ElseIf JJ >= (DVR1.Count - 1) Then
                    I1 = 0
                    Data_inizio = DVR1(JJ).Item("DataInizio")
                Else
                    Data_inizio = DVR1(JJ).Item("DataInizio")
                End If

                Dim FlagGG As Integer = 0
                CalcDiffDate(DataInizioPeriodo, Data_inizio.AddDays(-I1), AA, MM, GG)

                ' Days use a 360-day year and 30-day months. So 4 years, 11 months and 30 days
                ' from CalcDiffDate give 1440 + 330 + 30 = 1800.
                Giorni = AA * 360 + MM * 30 + GG
                Dim OreMansioneGG As Long = Giorni * OreFatte
                Dim OreMansioneDoveva As Long = Giorni * OreMans
                If OreMansioneDoveva > 0 Then
                    RifoNew = OreMansioneGG / OreMansioneDoveva
                Else
                    RifoNew = 1
                End If

                ' A span whose end is not after its start writes no row.
                If Data_inizio > DataInizioPeriodo Then
                    RCr = DsCalcoli.Tables("DatiOreGiorno").NewRow
                    RCr.Item("DataInizio") = DataInizioPeriodo
                    RCr.Item("DataFine") = Data_inizio.AddDays(-I1)
                    RCr.Item("Giorni") = Giorni
                    RCr.Item("OreFatte") = OreFatte
                    RCr.Item("OreMansione") = OreMans
                    DsCalcoli.Tables("DatiOreGiorno").Rows.Add(RCr)
                    DsCalcoli.Tables("DatiOreGiorno").AcceptChanges()
                End If

                ' Code 49 or a span closed with I1 = 0 ends the scan. Otherwise the next span
                ' opens at row JJ.
                If DVR1(JJ).Item("codiceMotivazione") = 49 Or I1 = 0 Then
                    Exit Do
                End If
            Loop Until JJ > IC - 1
        Catch ex As DuplicateNameException
        Catch ex As Exception
            MostraErrore(ex, "Calcolo rapporto orefatte/oredafare")
            Return False
        End Try

        Return True
    End Function
    ''' <summary>
    ''' Adds class-change rows (code 30) to DatiCarriera after 1995 when the last class reached is
    ''' below 35. It returns False only for an empty table. It returns True without adding rows when
    ''' the last row is dated on or before 31/12/1995 or carries role 13 or 14. TrovaFasciaStipendio
    ''' then steps up one position at a time, adding a row per step. It stops at 35 or 40, or when
    ''' no step is found.
    ''' </summary>
    Friend Function CompletaCarriera() As Boolean
        'Inserita con la Versione 3.28 il 03/02/2024

        'Verifica se è rimasto fermo ed effettua i passaggi di classe calcolando le posizioni stipendiali esatte 
        Dim AnnoNP, AnnoC, AnnoIni As Integer
        Dim ClasseNP, ClasseC, ClasseIni As String
        Dim DataPensAnt, DataClasse, AnRif As Date
        Dim An65, MeRif, AnMex, MeMex As Integer
        Dim CodiceMans As Integer
        Dim Pas As Boolean

        If DsCarriera.DatiCarriera.Rows.Count = 0 Then
            MsgBar("ERRORE: Nessuna dato nella tabella carriera, Mesi non Calcolati")
            Return False
        End If

        Dim ADPreruolo As Integer = DatiAnagrafe.C_Carriera.AnniPreruolo(True)
        Dim MEPreruolo As Integer = DatiAnagrafe.C_Carriera.MesiPreruolo(True)
        Dim GGPreruolo As Integer = DatiAnagrafe.C_Carriera.GiorniPreruolo(True)
        Dim DataIngRuolo As Date = DatiAnagrafe.DataImmissioneGiuridica
        Dim DataIngEcon As Date = DatiAnagrafe.DataImmissioneEconomica
        Dim MansioneIngr As Integer = DatiAnagrafe.CodiceMansione(True)

        Dim DataParzialeIngresso As Date = #12/31/1995#.AddDays(1)
        Dim AnniFunzionePre1996 As Integer = 0
        Dim AnnigiuridiciPre1996 As Integer = 0

        InquadramentoDopoConfermaRuolo(DataParzialeIngresso, DataIngRuolo, GGPreruolo, MansioneIngr, AnniFunzionePre1996, AnnigiuridiciPre1996)


        Dim DVC1 As DataView = New DataView
        DVC1.Table = DsCarriera.Tables("DatiCarriera")
        DVC1.Sort = "DataCorrente ASC"

        '----------------   Verifico data Inizio ruolo
        Dim L As Integer = DVC1.Count - 1
        Dim MA As Integer = DVC1(L)("MansioneStipendio")
        Dim DataMa As Date = DVC1(L)("DataCorrente")
        If DataMa <= #12/31/1995# Then Return True
        '-----------  02/01/2024 
        Select Case MA
            Case 13, 14
                Return True
        End Select
        '----------------- DOPO 1/1/1996 verifico classi e mansione in carriera
        If DVC1.Count = 1 Then
            AnnoNP = DVC1(0)("AnnoClasseStip")
            ClasseNP = DVC1(0)("NomeClasseStip")
            AnRif = DVC1(0)("Datacorrente")

            DataClasse = AnRif
            AnnoIni = AnnoNP
            ClasseIni = ClasseNP
        Else
            Dim LL As Integer = DVC1.Count - 1
            AnnoNP = DVC1(LL)("AnnoClasseStip")
            ClasseNP = DVC1(LL)("NomeClasseStip")
            AnRif = DVC1(LL)("Datacorrente")
            ' From the latest row it walks back while the earlier class year is not lower, giving
            ' the class AnnoNP and its start AnRif. For example, classes 0, 3, 9, 9 in date order
            ' give 9, starting at the third row.
            Do Until LL <= 0
                LL -= 1

                AnnoC = DVC1(LL)("AnnoClasseStip")
                ClasseC = DVC1(LL)("NomeClasseStip")

                If AnnoC < AnnoNP Then
                    Exit Do
                End If

                AnnoNP = AnnoC
                AnRif = DVC1(LL)("Datacorrente")
            Loop
            '----------------   Verifico data classe stipendiale a partire dalla data immissione in ruolo
            LL = 0

            DataClasse = DVC1(LL)("Datacorrente")
            AnnoIni = DVC1(LL)("AnnoClasseStip")
            ClasseIni = DVC1(LL)("NomeClasseStip")
            Do Until LL >= DVC1.Count - 1

                LL += 1

                AnnoC = DVC1(LL)("AnnoClasseStip")
                ClasseC = DVC1(LL)("NomeClasseStip")

                If AnnoC < AnnoIni And DVC1(LL)("Datacorrente") > #12/31/1995#.AddDays(1) Then
                    Exit Do
                End If
                AnnoIni = AnnoC
                DataClasse = DVC1(LL)("Datacorrente")
            Loop
        End If


        '---    Verifico non superamento della quota 35 
        '-----   02/01/2024  Aggiunta la quota 40 anni
        If AnnoNP < 35 Then
            AnnoC = AnnoNP
            ' AnRif is looked up in the date-sorted view to read that row's role. Every added row
            ' carries this role in both role columns.
            Dim Index As Integer = DVC1.Find(AnRif)
            Dim Mansione As Integer = DVC1(Index)("MansioneStipendio")
            Dim StartData As Date = AnRif
            Do
                ' Each success with a new class adds a row at the returned date and restarts from
                ' there. Example: if the next position after 9 is 15, class 9 from 01/01/2010
                ' gives a code-30 row on 01/01/2016 with class 15, named by NomeFascia.
                If TrovaFasciaStipendio(1, Mansione, AnnoC, StartData, AnnoNP, AnRif) Then
                    If AnnoC <> AnnoNP Then
                        Dim AnRifx As Date = AnRif
                        Dim RifD As DataRowView = DVC1.AddNew
                        RifD("codicedipende") = DatiAnagrafe.CodiceDipende
                        RifD("Datacorrente") = AnRifx
                        RifD("AnnoClasseStip") = AnnoNP
                        RifD("NomeClasseStip") = NomeFascia(AnRifx, Mansione, AnnoNP)
                        RifD("CodiceMotivazione") = 30
                        RifD("Motivazione") = "Cambio classe"
                        RifD("MansioneStipendio") = Mansione
                        RifD("Mansionefunzione") = Mansione
                        RifD.EndEdit()
                        DVC1.Table.AcceptChanges()
                        StartData = AnRif
                        AnnoC = AnnoNP
                    Else
                        '07/03/2024 Ricoperto il max della carriera non si può scendere
                        If AnnoC = 35 Or AnnoC = 40 Then
                            Exit Do
                        End If
                    End If
                Else
                    Exit Do
                End If
            Loop
        End If

        Return True
    End Function
    ''' <summary>
    ''' Moves one step up (TipoRicerca 1) or down (2) in PosizioniRetributive from FasciaIniziale.
    ''' It returns the new position and the date it is reached, which is DataIniziale shifted by as
    ''' many years as positions moved. Going down from the bottom, or going up from 35 after 1995 or
    ''' from 40 before 1995, returns True with position and date unchanged.
    ''' </summary>
    Public Function TrovaFasciaStipendio(ByVal TipoRicerca As Integer,
                                         ByVal CodiceMansione As Integer,
                                         ByVal FasciaIniziale As Integer,
                                         ByVal DataIniziale As Date,
                                         ByRef FasciaTrovata As Integer,
                                         ByRef DataTrovata As Date,
                                         Optional ByRef Stato As Integer = 0) As Boolean
        '-------------  03-03-2016 Modificata la ricerca su tabella stipendi
        '---------     Questa funzione ricerca una posizione "+ o -" in seguito a cambio di classe retributiva
        '                                                      (passaggio_automatico_di_classe).
        '----------------

        Dim AnnoMax As Integer
        Dim Anno As Integer
        Dim Mese As Integer
        Dim Data As Integer
        Dim Livello As Integer
        Dim LivIni As Integer

        Dim GG As Integer
        Dim ScattiFatti As Integer
        Dim Errore As String
        Dim Ris As Object
        Dim Mansione As Integer

        If Not IsDate(DataIniziale) = True Then
            Errore = "TrovaFasciaStip: Data errata "
            MsgBar(Errore)
            Return False
        End If

        If Year(DataIniziale) < 1950 Then
            Errore = "TrovaFasciaStip: Anno non valido "
            MsgBar(Errore)
            Return False
        End If
        If DataIniziale = #12/31/1995#.AddDays(1) Then
            Errore = "TrovaFasciaStip: Per questa data impossibile il calcolo"
            MsgBar(Errore)
            Return False
        End If

        ' Roles must be 1 to 100, after the year-1950 check and the refusal of 01/01/1996 itself.
        If CodiceMansione <= 0 Or CodiceMansione > 100 Then
            Errore = "TrovaFasciaStip: Mansione non valida"
            MsgBar(Errore)
            Return False
        End If

        Anno = DataIniziale.Year
        Mese = DataIniziale.Month
        Data = DataIniziale.Day

        If FasciaIniziale = 0 And TipoRicerca = 2 Then
            Errore = "TrovaFasciaStip: Si è già alla fascia più bassa"
            MsgBar(Errore)
            DataTrovata = DataIniziale
            FasciaTrovata = FasciaIniziale
            Return True
        End If

        If Anno > 1995 And FasciaIniziale = 35 And TipoRicerca = 1 Then
            Errore = "TrovaFasciaStip: Si è già alla fascia più alta"
            MsgBar(Errore)
            DataTrovata = DataIniziale
            FasciaTrovata = FasciaIniziale
            Return True
        End If

        If Anno < 1995 And FasciaIniziale = 40 And TipoRicerca = 1 Then
            Errore = "TrovaFasciaStip: Si è già alla fascia più alta"
            MsgBar(Errore)
            DataTrovata = DataIniziale
            FasciaTrovata = FasciaIniziale
            Return True
        End If

        '--------------  9/11/2012  Calcolo livello in funzione della mansione
        Dim livm As Integer
        ' Up to 1995, positions come from the Anno = 1988 rows of the role's level, with level 31
        ' read as 30. After 1995 they come from the Anno = 1995 rows, whatever the level.
        livm = LivelloStipendio(CodiceMansione)
        If livm = 31 Then livm = 30
        Dim Srt As String = ""

        If Anno <= #12/31/1995#.Year Then
            Srt = "Anno = 1988 and Livello = " & livm & ""
        Else
            Srt = "Anno = 1995"
        End If

        ' RowFilter and Sort are set on the table's shared DefaultView, so any later code reading
        ' that view sees this filter and order.
        DsStipendi.Tables("PosizioniRetributive").DefaultView.RowFilter = Nothing
        DsStipendi.Tables("PosizioniRetributive").DefaultView.RowFilter = Srt
        DsStipendi.Tables("PosizioniRetributive").DefaultView.Sort = "posizione"

        Dim Ris1 As Integer
        Ris1 = DsStipendi.Tables("PosizioniRetributive").DefaultView.Find(FasciaIniziale)

        ' A position missing from the table makes Find return -1, which fails the range check
        ' below in either direction. Going down from index 0 keeps index 0, so the same position
        ' comes back.
        If Ris1 >= 0 And TipoRicerca = 1 Then
            Ris1 += 1
        ElseIf Ris1 > 0 And TipoRicerca = 2 Then
            Ris1 -= 1
        End If


        If Ris1 < 0 Or Ris1 > DsStipendi.Tables("PosizioniRetributive").DefaultView.Count - 1 Then
            Errore = "TrovaFasciaStip: Posizione non trovata"
            MsgBar(Errore)
            Return False
        End If
        ' Example: from 3 to a next position of 9 is 6 steps, so 01/06/2005 becomes 01/06/2011. A
        ' downward step gives a negative count and moves the date back.
        FasciaTrovata = DsStipendi.Tables("PosizioniRetributive").DefaultView(Ris1).Item("posizione")
        ScattiFatti = FasciaTrovata - FasciaIniziale

        Anno -= ScattiFatti
        DataTrovata = DataIniziale.AddYears(ScattiFatti)

        ' The shifted date never crosses the 1995/1996 boundary. A start after 31/12/1995 is
        ' raised to at least 01/01/1996, and a start on or before it is capped at 31/12/1995. So
        ' 01/06/1994 plus 6 years becomes 31/12/1995.
        If DataIniziale > #12/31/1995# Then
            If DataTrovata <= #12/31/1995# Then
                DataTrovata = #12/31/1995#.AddDays(1)
            End If
            '-------------  28/11/2018 nel caso avvenga il contrario
        ElseIf DataIniziale <= #12/31/1995# Then
            If DataTrovata > #12/31/1995# Then
                DataTrovata = #12/31/1995#
            End If
        End If

        Return True
    End Function


    ''' <summary>
    ''' Recomputes the month counters on each DatiCarriera row except the last, in date order, and
    ''' writes them back with years and leftover months. Unless OpzioneTuttoContributivo is set,
    ''' exactly one code-103 row must exist or it returns False. The view's RowFilter and Sort
    ''' change as it runs, ending sorted by date with no filter.
    ''' </summary>
    Public Function AggiornaMesiInCarriera(ByRef DvDatiCarriera As DataView) As Boolean
        '------------  18/02/2009
        '---------------------  Calcolo dei mesi da cure pensionistiche
        Dim Srt As String = ""

        Dim ExPreruolo As Integer
        Dim MesiTotaliBuonuscita As Integer
        Dim MesiTotali As Integer
        Dim MesiTotaliGiuridici As Integer
        Dim MesiFunzione As Integer
        Dim MesiPreruolo As Integer

        Dim MeseNC As Integer

        Dim CodMans92 As Byte
        Dim YY As Integer
        Dim MM As Integer
        Dim GG As Byte
        Dim AnnoNonBisestile As Integer
        Dim AnniFuoriR_R As Integer

        '----------------- 24/02/2009  Variabili per perdita momentanea
        Dim DataPerditaMomentanea_Dal As Date
        Dim DataPerditaMomentanea_Al As Date
        Dim AnniPerdita_Mom As Integer


        If DvDatiCarriera.Count = 0 Then
            MsgBar("ERRORE: Nessuna dato nella tabella carriera, Mesi non Calcolati")
            Return False
        End If

        '--------- 20/04/2011

        DvDatiCarriera.Sort = "CodiceMotivazione"
        Dim DataUltimo_IndiceStipendioCOms As Date
        Dim RuoloTime100 As Date
        Dim DataPensioneTuttoCon As Date

        If DatiAnagrafe.OpzioneTuttoContributivo = False Then
            Srt = "codicemotivazione = 103"
            DvDatiCarriera.RowFilter = Srt
            If DvDatiCarriera.Count = 1 Then
                DataPensioneTuttoCon = CDate(DvDatiCarriera(0)("DataCorrente"))
            ElseIf DvDatiCarriera.Count <> 1 Then
                MsgBar("ERRORE: non è stata memorizzata la data di pensionamento")
                Return False
            End If
        End If

        DvDatiCarriera.RowFilter = Nothing

        Srt = "codicemotivazione = 2"
        DvDatiCarriera.RowFilter = Srt
        If DvDatiCarriera.Count = 1 Then
            DataUltimo_IndiceStipendioCOms = CDate(DvDatiCarriera(0)("DataCorrente"))
        End If
        DvDatiCarriera.RowFilter = Nothing

        Srt = "codicemotivazione = 101"
        DvDatiCarriera.RowFilter = Srt
        If DvDatiCarriera.Count = 1 Then
            RuoloTime100 = CDate(DvDatiCarriera(0)("DataCorrente"))
        End If
        DvDatiCarriera.RowFilter = Nothing

        DvDatiCarriera.Sort = "datacorrente asc"
        Dim ClasseCOM As Integer

        ' The class year on the 01/01/1996 row is read only when exactly one row has that date.
        Dim FineMotivaz100 As Date = #12/31/1995#.AddDays(1)
        Srt = "datacorrente = #" & FineMotivaz100.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) & "#"
        DvDatiCarriera.RowFilter = Srt

        If DvDatiCarriera.Count = 1 Then
            ClasseCOM = DvDatiCarriera(0)("AnnoClassestip")
        Else

        End If

        DvDatiCarriera.RowFilter = Nothing

        Srt = "CodiceMotivazione = 100"
        DvDatiCarriera.RowFilter = Srt
        ' DataUltimaAmm is the date of the first code-100 row in date order, or of the first row
        ' overall when there is none.
        Dim DataUltimaAmm As Date
        If DvDatiCarriera.Count > 0 Then
            DataUltimaAmm = DvDatiCarriera(0)("DataCorrente")
        Else
            DvDatiCarriera.RowFilter = Nothing
            DataUltimaAmm = DvDatiCarriera(0)("DataCorrente")
        End If

        '-------inizio lettura carriera

        Dim IC As Integer = 0

        DvDatiCarriera.Sort = "datacorrente asc"


        ' IC stops before the last row, so the final row keeps its stored counters. Codes 100 and
        ' 30 start from class year × 12, and other codes from the stored Mesitotali.
        Do While IC < DvDatiCarriera.Count - 1

            Dim CodiceMotivazione As Integer = DvDatiCarriera(IC)("CODICEMotivazione")
            Dim DataCorrente As Date = CDate(DvDatiCarriera(IC)("DataCorrente"))
            Dim ClasseStip As Byte = DvDatiCarriera(IC)("AnnoClassestip")

            If CodiceMotivazione = 100 Or CodiceMotivazione = 30 Then
                MesiTotali = ClasseStip * 12
            Else
                MesiTotali = DvDatiCarriera(IC)("Mesitotali")
            End If
            Dim MansioneStipendio As Integer = DvDatiCarriera(IC)("MansioneStipendio")

            Select Case CodiceMotivazione
                Case 1                ' NO Effetto su altri importi ne Compensi
                    MesiTotali = 0
                    MesiTotaliGiuridici = 0
                    MM = 0
                    MesiFunzione = 0
                    CodMans92 = MansioneStipendio
                    DataPerditaMomentanea_Dal = DataCorrente
                    DataPerditaMomentanea_Al = DataCorrente

                ' For these codes, a class of 0 means the row takes the previous row's class plus
                ' the months since that row, and more than 25 leftover days count as a month.
                ' Example: previous class 9 with CalcDiffDate giving 1 year, 6 months, 19 days
                ' yields 9×12 + 18 = 126. It reads row IC - 1, so such a row must not be first.
                Case 2, 3, 27, 45, 47, 48, 49, 50, 55       'Modificato il 26_01_2023
                    '-----------  Gestione Preruolo  7-02-2008
                    If DvDatiCarriera(IC)("AnnoClasseStip") = 0 Then
                        DataPerditaMomentanea_Dal = DvDatiCarriera(IC - 1)("datacorrente")
                        ClasseStip = DvDatiCarriera(IC - 1)("AnnoClassestip")

                        Call CalcDiffDate(DataPerditaMomentanea_Dal, DataCorrente, YY, MM, GG, AnnoNonBisestile)

                        '-----------  29/01/2023 Aggiunta per preruolo che conta come anzianità retributiva
                        If GG > 25 Then MM += 1

                        MM = YY * 12 + MM
                        MesiTotali = ClasseStip * 12 + MM
                    Else
                        MesiTotali = DvDatiCarriera(IC)("AnnoClasseStip") * 12
                    End If


                Case 101     '   Inserimento di analoga motivazione 6-03-2024

                ' Code 310 reuses the MM and GG left from an earlier row in this loop, and more
                ' than 15 days round up to a month.
                Case 310    ' perdita momentanea

                    If GG > 15 Then MM = MM + 1
                    MesiTotali = MM + MesiPreruolo
                    MesiFunzione = MM + MeseNC
                    MesiTotaliGiuridici = MesiTotali - ExPreruolo
                    DataPerditaMomentanea_Al = DataCorrente
                    AnniPerdita_Mom = MesiTotali \ 12

            End Select

            ' From 31/12/2000 on, a role-13 code saved by a code-1 row sets ExPreruolo to 0, so
            ' juridical months equal total months from then.
            If DataCorrente >= #12/31/2000# And CodMans92 = 13 Then
                ExPreruolo = 0
            End If

            If CodiceMotivazione = 2 Then
                Dim Stip2 As Integer = Trim(ClasseStip)
            ElseIf CodiceMotivazione = 100 Then
                'Modificato il 02/01/2023
                ClasseStip = DvDatiCarriera(IC)("AnnoClassestip")
            End If

            ' Each processed row gets its class written back and NomeClasseStip overwritten with a
            ' fixed marker string. Its totals are split into years (\ 12) and months (Mod 12); 126
            ' gives 10 and 6.
            DvDatiCarriera(IC)("AnnoClasseStip") = ClasseStip
            DvDatiCarriera(IC)("NomeClasseStip") = "&&&&&&&&&"
            DvDatiCarriera(IC)("MesiTotali") = MesiTotali
            DvDatiCarriera(IC)("MesiGiuridici") = MesiTotaliGiuridici
            DvDatiCarriera(IC)("MesiFunzione") = MesiFunzione
            DvDatiCarriera(IC)("Anni_Totali") = MesiTotali \ 12
            DvDatiCarriera(IC)("Mesi_Totali") = MesiTotali Mod 12
            DvDatiCarriera(IC)("Anni_Economici") = MesiTotaliGiuridici \ 12
            DvDatiCarriera(IC)("Mesi_Economici") = MesiTotaliGiuridici Mod 12
            DvDatiCarriera.Table.AcceptChanges()
            IC += 1
            If DataCorrente = #12/31/1995# Then
                AnniFuoriR_R = YY
            End If
        Loop

        Return True
    End Function
    ''' <summary>
    ''' Fills MansioneStipendio forward by date from the last stored value, and MansioneFunzione
    ''' from the last stored function or, on a row with its own role, that role. It then writes
    ''' NomeMansione and OreMansione on every row from TabMansione, so every role must exist there.
    ''' An empty view returns False after a message box.
    ''' </summary>
    Public Function AggiornaMansioneInCarriera(ByRef DvDatiCarriera As DataView)
        Dim RpD As DataRow

        '   -----------  Verifica esistenza dati carriera
        If DvDatiCarriera.Count = 0 Then
            MsgBox("Errore: Manca la carriera", MsgBoxStyle.Critical, "Attenzione - Aggiorna Mansione")
            Return False
        End If

        '-------- Calcolo Mansione 101 carriera giuridica
        DvDatiCarriera.Sort = "Codicemotivazione"
        ' A code-101 row is needed: its role seeds rows dated before any stored role.
        Dim Ind As Integer = DvDatiCarriera.Find("101")
        Dim MansioneStip As Integer = DvDatiCarriera(Ind)("MansioneStipendio")
        Dim MansioneOld As Integer
        '-------- scorre la carriera e gestisce i mutamenti di mansione
        '--------- inserendo le mansioni ovunque
        DvDatiCarriera.Sort = "Datacorrente"
        Dim IC As Integer = 0
        Do
            ' DBNull.ToString gives an empty string, so null cells count as empty and are filled.
            If DvDatiCarriera(IC)("MansioneStipendio").ToString <> "" Then
                MansioneStip = DvDatiCarriera(IC)("MansioneStipendio")
                MansioneOld = MansioneStip
            Else
                DvDatiCarriera(IC)("MansioneStipendio") = MansioneStip
                DvDatiCarriera.Table.AcceptChanges()
            End If
            If DvDatiCarriera(IC)("MansioneFunzione").ToString <> "" Then
                MansioneOld = DvDatiCarriera(IC)("MansioneFunzione")
            Else
                DvDatiCarriera(IC)("MansioneFunzione") = MansioneOld
                DvDatiCarriera.Table.AcceptChanges()
            End If
            IC += 1
            If IC > DvDatiCarriera.Count - 1 Then Exit Do
        Loop

        '-------- Inserimento nella tabella DatiCarriera del nome della mansione ed ore
        Dim NomeMans As String
        Dim OreMans As Integer
        Dim Mans As Integer
        Dim Dv As Integer
        For Each RP As DataRow In DvDatiCarriera.Table.Rows
            Mans = CInt(RP.Item("MansioneStipendio"))
            ' TabMansione's shared DefaultView is re-sorted by code so Find can look up each role.
            DsArcPensDip.Tables("TabMansione").DefaultView.Sort = "codicemansione"
            Dv = DsArcPensDip.Tables("TabMansione").DefaultView.Find(Mans)
            NomeMans = DsArcPensDip.Tables("TabMansione").DefaultView(Dv)("nomemansione")
            OreMans = DsArcPensDip.Tables("TabMansione").DefaultView(Dv)("oremansione")

            RP.Item("NomeMansione") = NomeMans
            RP.Item("OreMansione") = OreMans
            RP.EndEdit()
        Next
        Return True

    End Function
    ''' <summary>
    ''' Runs two fill-forward passes in date order. Empty class year and name take the last stored
    ''' pair, then empty steps take the last stored step. Rows before the first stored value get 0
    ''' and an empty name. It returns False only for an empty view.
    ''' </summary>
    Friend Function AggiornaClassi(ByRef DvDatiCarriera As DataView)
        '-------------  29/01/2009
        'Scorre la tabella della carriera e inserisce l'anno della classe stipendiale
        Dim Anni As Integer
        Dim NomeClasse As String
        Dim Scatto As Integer
        Dim X As Integer

        If DvDatiCarriera.Count = 0 Then
            MsgBox("Errore: Mancano le mansioni", MsgBoxStyle.Critical, "Attenzione")
            Return False
        End If

        Anni = 0
        NomeClasse = ""
        Scatto = 0

        DvDatiCarriera.Sort = "Datacorrente"
        X = 0
        Do
            If DvDatiCarriera(X)("annoClassestip").ToString <> "" Then
                Anni = DvDatiCarriera(X)("annoClassestip")
                NomeClasse = DvDatiCarriera(X)("NomeClassestip")
            Else
                DvDatiCarriera(X)("annoClasseStip") = Anni
                DvDatiCarriera(X)("NomeClasseStip") = NomeClasse
                DvDatiCarriera.Table.AcceptChanges()
            End If

            X += 1
            If X > DvDatiCarriera.Count - 1 Then Exit Do
        Loop
        X = 0

        '----------  12/02/2009  
        Do
            If DvDatiCarriera(X)("ScattoStip").ToString <> "" Then
                Scatto = DvDatiCarriera(X)("Scattostip")
            Else
                DvDatiCarriera(X)("Scattostip") = Scatto
                DvDatiCarriera.Table.AcceptChanges()
            End If
            X += 1
            If X > DvDatiCarriera.Count - 1 Then Exit Do
        Loop

        Return True
    End Function

    ''' <summary>
    ''' Walks the view in its current order, which after AggiornaClassi is by date, and sets
    ''' OreMansione, OreFatte and RapportoOre on each row. An empty OreFatte takes the previous
    ''' row's hours, so an empty first row gets 0. Example: role hours 18 after a row with 9 give 9
    ''' and ratio 0.5.
    ''' </summary>
    Friend Function AggiornaOreInCarriera(ByRef DvDatiCarriera As DataView) As Boolean
        '-----------  Carico la variabile DataOre sulla carriera
        Dim RcC As DataRow
        Dim MsgE As String
        Dim ErrN As Short
        Dim Ore_Mansione As Integer
        Dim Hfatte As Integer

        Dim CodiceMansione As Integer
        Dim CodiceMotivazione As Integer

        If DvDatiCarriera.Count = 0 Then
            MsgE = "ERRORE: Nessuna data memorizzata ore non aggornate"
            ErrN = 0
            MsgBar(MsgE, ErrN)
            Return False
        End If

        MsgE = "Carico le ore fatte"
        ErrN = 0
        MsgBar(MsgE, ErrN)

        Dim Rifer As Integer = 0
        Dim Rifo As Integer = 0
        Dim RifC As Integer = 0
        Dim Rifer1 As Integer = 0
        Dim QuantiGiorni As Integer = 0

        For Each RD As DataRowView In DvDatiCarriera
            Dim DataCorrente As Date = CDate(RD("DataCorrente"))
            CodiceMotivazione = CInt(RD("codicemotivazione"))

            ' A stored OreMansione is reused. Otherwise Oremansione looks it up from the row's
            ' role and stores it in the row.
            If Not IsDBNull(RD("oremansione")) Then
                Ore_Mansione = CInt(RD("oremansione"))
            Else
                Dim Mansione As Integer = CInt(RD("mansionestipendio"))
                Ore_Mansione = Oremansione(Mansione)
                RD("oremansione") = Ore_Mansione
            End If

            If Not IsDBNull(RD("orefatte")) Then
                Hfatte = CInt(RD("orefatte"))
                RD("RapportoOre") = Hfatte / Ore_Mansione
            Else
                RD("orefatte") = Rifer
                RD("RapportoOre") = Rifer / Ore_Mansione
            End If
            ' Codes 3, 30, 49, 101, 102 and 103 are forced to full time, ratio 1, and those hours
            ' then carry on to following empty rows.
            Select Case CodiceMotivazione
                Case 3, 30, 49, 101, 102, 103
                    Hfatte = Ore_Mansione
                    RD("orefatte") = Hfatte
                    RD("RapportoOre") = Hfatte / Ore_Mansione
            End Select
            Rifer = Hfatte
        Next
        Return True
    End Function


    ''' <summary>
    ''' Fills empty OreAggiuntive forward by date; rows before the first stored value get 0. An
    ''' empty view returns False.
    ''' </summary>
    Private Function AggiornaOreAggiuntive(ByRef DvDatiCarriera As DataView) As Boolean
        Dim RcC As DataRow
        Dim MsgE As String
        Dim ErrN As Short

        '       Creazione preliminare della tabella delle ore

        If DvDatiCarriera.Count = 0 Then
            MsgE = "ERRORE: Nessuna data memorizzata ore non aggornate"
            ErrN = 0
            MsgBar(MsgE, ErrN)
            Return False
        End If

        MsgE = "Carico le ore aggiuntive"
        ErrN = 0
        MsgBar(MsgE, ErrN)

        Dim Rifer As Integer = 0

        DvDatiCarriera.Sort = "Datacorrente ASC"
        Dim CC As Integer = 0
        Do
            If DvDatiCarriera(CC)("oreaggiuntive").ToString <> "" Then
                Rifer = DvDatiCarriera(CC)("oreaggiuntive")
            Else
                DvDatiCarriera(CC)("oreaggiuntive") = Rifer
                DvDatiCarriera.Table.AcceptChanges()
            End If
            CC += 1
            If CC > DvDatiCarriera.Count - 1 Then Exit Do
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Adds a row with worker code, date and motive to DsCalcoli.RiepilogoImportiStipendi and
    ''' returns True. Motive 9, dates on or before 31/12/1992 and dates already in the table return
    ''' False without adding. The row is not accepted, so it stays in the Added state. CodiceDipende
    ''' is the unqualified shared value that MesiPreruoloBuon sets from DatiAnagrafe.
    ''' </summary>
    Public Function AggiornaDateInTabellaStipendiSet(ByVal Datacorrente As Date, ByVal Motivazione As Integer) As Boolean


        Select Case Motivazione
            'Rinnovo contrattuale
            Case 9
                Return False

            Case Else

        End Select

        '-------- Controllo validità della data


        If Motivazione = 9 Then Return False

        ' The duplicate check below looks the date up with Find on a Datacorrente-sorted view, so
        ' at most one row per date is added.
        If Datacorrente <= #12/31/1992# Then Return False

        Dim D1 As Date = Datacorrente

        If DsCalcoli.RiepilogoImportiStipendi.Rows.Count <> 0 Then
            Dim Srt As String = "Datacorrente = #" & D1 & "#"
            Dim DVDS As New DataView(DsCalcoli.RiepilogoImportiStipendi)
            DVDS.Sort = "Datacorrente"
            Dim Ric As Integer = DVDS.Find(D1)
            If Ric >= 0 Then
                Return False
            End If
        End If

        Dim RDric As DataRow = DsCalcoli.RiepilogoImportiStipendi.NewRow
        RDric("CodiceDipende") = CodiceDipende
        RDric("DataCorrente") = Datacorrente
        RDric("codiceMotivazione") = Motivazione

        DsCalcoli.RiepilogoImportiStipendi.Rows.Add(RDric)

        Return True
    End Function
    ''' <summary>
    ''' Applies the same rules as AggiornaDateInTabellaStipendiSet, but on DsRiepilogoStipendi's
    ''' RiepilogoImportiStipendi table.
    ''' </summary>
    Public Function AggiornaDateInTabellaStipendiSet_DatasetRiepilogo(ByVal Datacorrente As Date, ByVal Motivazione As Integer) As Boolean


        Select Case Motivazione
            'Rinnovo contrattuale
            Case 9
                Return False

            Case Else

        End Select

        '-------- Controllo validità della data


        If Motivazione = 9 Then Return False

        If Datacorrente <= #12/31/1992# Then Return False

        Dim D1 As Date = Datacorrente

        If DsRiepilogoStipendi.RiepilogoImportiStipendi.Rows.Count <> 0 Then
            Dim Srt As String = "Datacorrente = #" & D1 & "#"
            Dim DVDS As New DataView(DsRiepilogoStipendi.RiepilogoImportiStipendi)
            DVDS.Sort = "Datacorrente"
            Dim Ric As Integer = DVDS.Find(D1)
            If Ric >= 0 Then
                Return False
            End If
        End If

        Dim RDric As DataRow = DsRiepilogoStipendi.RiepilogoImportiStipendi.NewRow
        RDric("CodiceDipende") = CodiceDipende
        RDric("DataCorrente") = Datacorrente
        RDric("codiceMotivazione") = Motivazione

        DsRiepilogoStipendi.RiepilogoImportiStipendi.Rows.Add(RDric)

        Return True
    End Function

    ' ----------- calcolo dei mesi in cui l'assicurato ha goduto delle cure di previdenza
    Friend Function MesiPreruoloBuon() As Integer
        ' Sums the years, months and days of the worker's DatiPeriodiPensione rows that are
        ' flagged validopensione and have CodiceDato 1 to 5 or 7, and returns the total in months.
        ' It also sets the shared CodiceDipende. It returns 0 when no row is flagged.
        Dim BP As Integer = 0
        CodiceDipende = DatiAnagrafe.CodiceDipende
        Dim Srt As String = "codicelavoratore like '" & CodiceDipende & "' and validopensione = true "
        Dim Rc() As DataRow = DsArcPensDip.Tables("DatiPeriodiPensione").Select(Srt)
        Dim Anni As Integer
        Dim Mesi As Integer
        Dim Giorni As Integer

        If Rc.Length = 0 Then
            MsgBar("ERRORE: Servizi utili alla pensione non trovati ")
            Return 0
        End If
        Dim J As Integer

        For J = 0 To Rc.Length - 1

            Dim CodDato As Integer = CInt(Rc(J).Item("CodiceDato"))
            Select Case CodDato

                Case 1 To 5, 7
                    Anni += Rc(J).Item("anni")
                    Mesi += Rc(J).Item("mesi")
                    Giorni += Rc(J).Item("giorni")
            End Select
        Next

        ' Days above 30 carry into months at 30 each, then more than 15 remaining days add a
        ' month. Example: 2y 5m 40d plus 1y 8m 10d gives 3, 13, 50, then 14 months 20 days, then
        ' 15 months, for 51 in all. Exactly 30 days is not carried but still rounds up.
        If Giorni > 30 Then
            Mesi = Mesi + Giorni \ 30
            Giorni = Giorni Mod 30
        End If
        If Giorni > 15 Then Mesi += 1

        BP = (Anni * 12 + Mesi)
        Return BP

    End Function
    ''' <summary>
    ''' Maps a class year to its band label. From 31/12/1995 to 31/08/2011 the bands start at 0-2
    ''' and 3-8, and later dates merge them into 0-8. Earlier dates give "--", and a class in no
    ''' band, such as a negative one, gives "NN". Example: class 5 is "3-8" on 01/01/2005 and "0-8"
    ''' on 01/09/2011.
    ''' </summary>
    Friend Function Nomeclasse95(ByVal DataCorrente As Object, ByVal AnnoClasse As Object) As String
        '-------- Restituisce le classi  a partire dalla Data e dalla classe
        Select Case DataCorrente
            Case #12/31/1995# To #8/31/2011#
                Select Case AnnoClasse
                    Case 0 To 2
                        Return "0-2"
                    Case 3 To 8
                        Return "3-8"
                    Case 9 To 14
                        Return "9-14"
                    Case 15 To 20
                        Return "15-20"
                    Case 21 To 27
                        Return "21-27"
                    Case 28 To 34
                        Return "28-34"
                    Case Is > 34
                        Return "da 35"
                End Select
            Case Is > #8/31/2011#
                Select Case AnnoClasse
                    Case 0 To 8
                        Return "0-8"
                    Case 9 To 14
                        Return "9-14"
                    Case 15 To 20
                        Return "15-20"
                    Case 21 To 27
                        Return "21-27"
                    Case 28 To 34
                        Return "28-34"
                    Case Is > 34
                        Return "da 35"
                End Select
            Case Else
                Return "--"
        End Select
        Return "NN"
    End Function

    ''' <summary>
    ''' Checks the personal data in a fixed order and stops at the first failure with a message and
    ''' False. PriErrore becomes 2 for a role-13 or 14 employee without CompensiMensiliTotali rows,
    ''' and 0 on success. Other failures leave it as the caller set it. The pension and cessation
    ''' checks are skipped when OpzioneTuttoContributivo is set.
    ''' </summary>
    Private Function ControllaCongruenzaValori(ByRef PriErrore As Integer) As Boolean
        '-------------     20/02/2012
        If DatiAnagrafe.CodiceDipende = "" Then
            MsgBar("ERRORE: Nessun dipendente selezionato -CAR")
        ElseIf DatiAnagrafe.D_DataImmissioneGiuridica < DateSerial(1970, 1, 1) Then
            MsgBar("ERRORE: La data di immissione in ruolo sembra errata -CAR")
        ElseIf DatiAnagrafe.DataImmissioneEconomica < DateSerial(1960, 1, 1) Then
            MsgBar("ERRORE: La data di immissione in ruolo sembra errata -CAR")
        ElseIf DatiAnagrafe.DataImmissioneEconomica < DatiAnagrafe.D_DataImmissioneGiuridica Then
            MsgBar("ERRORE: La data di immissioneeconomica deve essere successiva alla giuridica -CAR")
        ElseIf DatiAnagrafe.DataCalcoloStipendio < DateSerial(1992, 1, 1) Then
            MsgBar("ERRORE: La data di calcolo sembra errata -CAR")
        ElseIf DatiAnagrafe.DataPensione < #12/31/1995# And DatiAnagrafe.OpzioneTuttoContributivo = False Then
            MsgBar("ERRORE: La data di pensionamento sembra errata -CAR")
        ElseIf DatiAnagrafe.DataCessazioneLavoro < #12/31/1995# And DatiAnagrafe.OpzioneTuttoContributivo = False Then
            MsgBar("ERRORE: La data di cessazione dal servizio sembra errata -CAR")
        ElseIf DatiAnagrafe.OpzioneTuttoContributivo = False And DatiAnagrafe.DataPensione <= DatiAnagrafe.DataCessazioneLavoro Then
            MsgBar("ERRORE: La data di pensionamento deve essere successiva a quella di termine servizio -CAR")
        ElseIf (DatiAnagrafe.CodiceMansione(True) = 13 Or DatiAnagrafe.CodiceMansione(True) = 14) And DsArcPensDip.CompensiMensiliTotali.Rows.Count = 0 Then
            PriErrore = 2
            MsgBar("Errore: Per il calcolo dei dirigenti è necessario inserire gli emolumenti")
            Return False
        Else
            PriErrore = 0
            Return True
        End If
        Return False
    End Function
    ''' <summary>
    ''' Adds one DatePensione row to DsResoconti. The row holds the pension and cessation dates, the
    ''' children count, every pension date later than DataErrata, the required age when positive,
    ''' and the years and months at pension. An exception is shown and returns False. Otherwise the
    ''' table is accepted and the function returns True.
    ''' </summary>
    Private Function AggiornaResontoDatePensione(ByRef C_DatePensionamento As ClsDatePensionamento) As Boolean


        Dim RD As DataRow = DsResoconti.DatePensione.NewRow
        Try

            With RD

                .Item("CodiceDipende") = DatiAnagrafe.CodiceDipende
                .Item("DataPensione") = DatiAnagrafe.DataPensione
                .Item("DataCessazione") = DatiAnagrafe.DataCessazioneLavoro

                .Item("NumeroFigliOpzioneDonna") = DatiAnagrafe.C_DatePensionamento.NumeroFigliOpzioneDonna2023(True)

                If C_DatePensionamento.DataPensioneVecchiaia > DataErrata Then
                    .Item("DataPensioneVecchiaia") = C_DatePensionamento.DataPensioneVecchiaia
                End If
                If C_DatePensionamento.DataPensioneAnticipata > DataErrata Then
                    .Item("DataPensioneAnticipata") = C_DatePensionamento.DataPensioneAnticipata
                End If
                If C_DatePensionamento.DataCompimento65Anni > DataErrata Then
                    .Item("DataCompimento65Anni") = C_DatePensionamento.DataCompimento65Anni
                End If
                If C_DatePensionamento.DataPensioneDufficio > DataErrata Then
                    .Item("DataPensionedufficio") = C_DatePensionamento.DataPensioneDufficio
                End If
                If C_DatePensionamento.DataPensioneQuota100 > DataErrata Then
                    .Item("DataPensioneQuota100") = C_DatePensionamento.DataPensioneQuota100
                End If
                If C_DatePensionamento.DataPensioneQuota102 > DataErrata Then .Item("DataPensioneQuota102") = C_DatePensionamento.DataPensioneQuota102
                If C_DatePensionamento.DataPensioneQuota103 > DataErrata Then .Item("DataPensioneQuota103") = C_DatePensionamento.DataPensioneQuota103
                If C_DatePensionamento.Data35AnniOpzioneDonna > DataErrata Then
                    .Item("Data35AnniOpzioneDonna") = C_DatePensionamento.Data35AnniOpzioneDonna
                End If
                If C_DatePensionamento.DataEtaOpzioneDonna > DataErrata Then
                    .Item("DataEtaOpzioneDonna") = C_DatePensionamento.DataEtaOpzioneDonna
                End If
                If C_DatePensionamento.DataOpzioneDonna > DataErrata Then
                    .Item("DataOpzioneDonna") = C_DatePensionamento.DataOpzioneDonna
                End If
                If C_DatePensionamento.EtaOpzioneDonna > 0 Then
                    .Item("EtaNecessariaOpzioneDonna") = C_DatePensionamento.EtaOpzioneDonna
                End If
                .Item("AnniPensione") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.AnniPensione_DataPensione
                .Item("MesiPensione") = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.MesiPensione_Datapensione
            End With

            DsResoconti.DatePensione.AddDatePensioneRow(RD)
            DsResoconti.DatePensione.AcceptChanges()

        Catch ex As Exception
            MostraErrore(ex, "Aggiorna date Resoconto: " & ex.StackTrace)
            Return False

        End Try
        Return True
    End Function
    ''' <summary>
    ''' Builds StipendioTotaleAnno with one row per calendar year, from Mesida92 months before
    ''' cessation up to cessation, holding its month count and then its base and accessory pay
    ''' totals. It reads DatiCalcolati row 0, so AggiornaDatiCalcolati must have run first. It
    ''' returns False when a year has no pay period on or before its start.
    ''' </summary>
    Friend Function EldazaAggiornaImportiStipendiDaImportimensili() As Boolean

        '-----------  Aggiorna gli importi stipendiali DsArcPensDip.Tables("QueCompensiMensiliTotali")
        '------  dal 1/1/1992 alla data pensione e li memorizza in 
        'DsCalcoli.Tables("StipendioTotaleAnno")
        Dim Aggiorna As Boolean = False


        Dim MesiEtaPensione As Integer = DsCalcoli.Tables("Daticalcolati").Rows(0).Item("Mesida92")
        Dim DataUscita As Date = DsCalcoli.Tables("Daticalcolati").Rows(0).Item("DataCessazione")

        ' Example: 48 months before a cessation on 31/08/2024 gives 31/08/2020. The years are then
        ' 31/08/2020 to 31/12/2020, full 2021 to 2023, and 01/01/2024 to 31/08/2024.
        Dim DataRif As Date = DateAdd("m", -MesiEtaPensione, DataUscita)
        DataRif = DataRif.AddDays(1)
        Dim DIniziale As Date = DateAdd("m", -MesiEtaPensione, DataUscita)

        Dim DF As Date
        Dim Anni As Integer = 0
        Dim Mesi As Integer = 0
        Dim Giorni As Integer = 0

        '---------- Inserimento dei dati storici 
        Try
            DsCalcoli.Tables("StipendioTotaleAnno").Clear()
        Catch ex As NullReferenceException
        Catch ex As Exception
            MostraErrore(ex, "Attenzione")
        End Try

        ' Each pass ends at the earlier of 31 December and cessation, and the next pass starts the
        ' following day, so the last row is the year of cessation.
        Do
            Dim DFineAnno As Date = DateSerial(DIniziale.Year, 12, 31)
            If DFineAnno < DataUscita Then
                DF = DFineAnno
            Else
                DF = DataUscita
            End If

            CalcDiffDate(DIniziale, DF, Anni, Mesi, Giorni)

            Mesi = Mesi + Anni * 12

            Dim RcTs As DataRow = DsCalcoli.Tables("StipendioTotaleAnno").NewRow
            RcTs.Item("Anno") = DIniziale.Year
            RcTs.Item("NumeroMesi") = Mesi

            DsCalcoli.Tables("StipendioTotaleAnno").Rows.Add(RcTs)
            DsCalcoli.Tables("StipendioTotaleAnno").AcceptChanges()

            DIniziale = DF.AddDays(1)

        Loop Until DF >= DataUscita

        '-------- Carica tabella compensi mensili
        Try
            DsArcPensDip.Tables("QueCompensiMensiliTotali").Clear()

        Catch ex As NullReferenceException
        Catch ex As Exception
            MostraErrore(ex, "Attenzione")
        End Try


        Dim Codice As String = DatiAnagrafe.CodiceDipende
        ' The worker code goes in as a positional OleDb parameter: the ? is matched by order, not
        ' by the name given to AddWithValue.
        Dim SqlS As String = "Select * from QueCompensiTotali where CodiceLavoratore = ?"
        Dim CmSqlS As New OleDb.OleDbCommand(SqlS, CnPensDip)
        CmSqlS.Parameters.AddWithValue("CodiceLavoratore", Codice)
        DaStipendiMensili.SelectCommand = CmSqlS

        ' AddWithKey also loads the table's primary key during Fill.
        DaStipendiMensili.MissingSchemaAction = MissingSchemaAction.AddWithKey
        CnPensDip.Open()
        DaStipendiMensili.Fill(DsArcPensDip, "QueCompensiMensiliTotali")
        CnPensDip.Close()


        Dim AnnoRif As Integer = DsCalcoli.Tables("StipendioTotaleAnno").Rows(0).Item("Anno")
        Dim NumMesi As Integer = DsCalcoli.Tables("StipendioTotaleAnno").Rows(0).Item("NumeroMesi")

        ' A year with NumMesi months is taken to start on the first day of the month NumMesi
        ' before year end. For example, 12 months gives 01/01 and 5 months gives 01/08. The last
        ' year, which ends at cessation, counts back from the cessation month instead.
        If DsCalcoli.Tables("StipendioTotaleAnno").Rows.Count = 1 Then
            DIniziale = DateSerial(AnnoRif, DataUscita.Month - (NumMesi - 1), 1)
        Else
            DIniziale = DateSerial(AnnoRif, 12 - (NumMesi - 1), 1)
        End If

        Dim I As Integer = 0
        Do While I <= DsCalcoli.Tables("StipendioTotaleAnno").Rows.Count - 1

            ' Each year's window is NumMesi months from DIniziale; for example, 01/01/2020 with 12
            ' months ends on 01/01/2021.
            DF = DIniziale.AddMonths(NumMesi)

            Dim Rcs() As DataRow = Nothing
            If CercaDatePeriodi(Rcs, DIniziale, DF) = False Then
                Return False
            End If

            Dim ContRata As Decimal = 0
            Dim ContAccessoriUltimoMese As Decimal = 0

            Dim Drif1 As Date
            Dim Ccc As Integer


            Ccc = Rcs.Length
            Dim I1 As Integer = 0
            Dim Drif As Date = DIniziale
            Dim Dfin As Date = DF
            ' Each period is counted for the month boundaries from the running start to the next
            ' period's start, or to the window end, and the last period takes the rest. Example:
            ' for 01/01/2020 to 01/01/2021, with 1000 from 01/07/2019 and 1100 from 01/04/2020,
            ' the total is 3 × 1000 + 9 × 1100 = 12900.
            If Ccc > 1 Then

                Do While I1 < Ccc - 1
                    Dim Meser As Integer = 0
                    Drif1 = CDate(Rcs(I1 + 1)("dataInizio"))
                    '--------------------------------
                    If Drif1 < DF Then
                        Dfin = Drif1
                    Else
                        Dfin = DF
                    End If

                    Meser = DateDiff("m", Drif, Dfin)

                    ContRata += Rcs(I1).Item("TotaleStipendio") * Meser

                    ' A null CompensiAccessori adds nothing for that period.
                    If Not IsDBNull(Rcs(I1).Item("CompensiAccessori")) Then
                        ContAccessoriUltimoMese += Rcs(I1).Item("Compensiaccessori") * Meser
                    End If

                    Drif = Dfin
                    I1 += 1
                Loop
                Dim MeserUlt As Integer = DateDiff("m", Drif, DF)
                ContRata += Rcs(I1).Item("TotaleStipendio") * MeserUlt
                If Not IsDBNull(Rcs(I1).Item("CompensiAccessori")) Then
                    ContAccessoriUltimoMese += Rcs(I1).Item("Compensiaccessori") * MeserUlt
                End If
            ElseIf Ccc = 1 Then
                Dim Meser As Integer = DateDiff("m", Drif, Dfin)
                ContRata += Rcs(I1).Item("TotaleStipendio") * Meser
                If Not Rcs(I1).IsNull("CompensiAccessori") Then
                    ContAccessoriUltimoMese += Rcs(I1).Item("CompensiAccessori") * Meser
                End If
                Drif = Dfin

            ElseIf Ccc = 0 Then
                ' With no period rows, the loop ends and this year and any later ones get no
                ' totals, while the function still returns True.
                Exit Do

            End If

            ' The totals are written into the same year row whose month count set the window.
            DsCalcoli.Tables("StipendioTotaleAnno").Rows(I).Item("TotaleStipendio") = ContRata
            DsCalcoli.Tables("StipendioTotaleAnno").Rows(I).Item("TotaleAccessorio") = ContAccessoriUltimoMese
            I += 1

            If I <= DsCalcoli.Tables("StipendioTotaleAnno").Rows.Count - 1 Then
                AnnoRif = DsCalcoli.Tables("StipendioTotaleAnno").Rows(I).Item("Anno")
                NumMesi = CInt(DsCalcoli.Tables("StipendioTotaleAnno").Rows(I).Item("NumeroMesi"))
                'Numero dei mesi nell'anno

                If I = DsCalcoli.Tables("StipendioTotaleAnno").Rows.Count - 1 Then
                    DIniziale = DateSerial(AnnoRif, DataUscita.Month - (NumMesi - 1), 1)
                Else
                    DIniziale = DateSerial(AnnoRif, 12 - (NumMesi - 1), 1)
                End If
            End If
        Loop

        Aggiorna = True


        Return Aggiorna

    End Function
    ''' <summary>
    ''' Computes the total and juridical days of seniority up to 31/12/1995 through
    ''' InquadramentoDopoConfermaRuolo and returns them in GiorniTot95 and GiorniGiur95. The outputs
    ''' are written only when that call returns True. The function itself returns True unless
    ''' reading the inputs throws.
    ''' </summary>
    Friend Function EldaZaAnzianitaPossedutaFine95(ByVal DImGiur As Date, ByVal DImEcon As Date,
                                            ByVal GTotPrer As Integer, ByVal Magg As Integer, ByRef CodMans As Integer,
                                            ByRef GiorniTot95 As Integer, ByRef GiorniGiur95 As Integer) As Boolean

        Dim GiorniTotali As Short = 0
        Dim MePrer As Short = 0
        Dim GiPrer As Short = 0
        Dim AnPrerGiur As Short = 0
        Dim GiorniGiuridici As Short = 0
        Dim GiPrerGiur As Short = 0

        Dim GIMag As Integer = 0
        Dim AnTotPre As Integer = 0
        Dim MeTotPre As Integer = 0
        Dim GiTotPrer As Integer = 0
        Dim DataGiur As Date = Date.MinValue
        Dim DataEcon As Date = Date.MinValue
        Dim CodMansR As Integer = CodMans
        Dim DataIniziale1 As Date

        '----------  Leggo i dati iniziali
        Try
            GIMag = Magg
            GiTotPrer = GTotPrer
            DataGiur = DImGiur
            DataEcon = DImEcon
        Catch e As Exception
            MsgBar("Errore nei dati  - Calcoli non effettuati")
            Return False
        End Try

        DataIniziale1 = #12/31/1995#

        ' Magg years are taken off the juridical date first: 01/09/1990 with Magg 2 becomes
        ' 01/09/1988.
        If Not GIMag = 0 Then DataGiur = DateAdd("yyyy", -GIMag, DataGiur)

        ' AnTotPre and MeTotPre are 0 here, so GiTotPrer stays equal to GTotPrer.
        GiTotPrer = AnTotPre * 360 + MeTotPre * 30 + GiTotPrer

        Dim FlagContinua As Boolean = InquadramentoDopoConfermaRuolo(DataIniziale1, DataGiur, GiTotPrer, CodMansR, GiorniTotali, GiorniGiuridici)
        If FlagContinua Then
            '-------- giorni totali
            Dim AnniTotP1 As Integer = 0
            Dim MesiTotP1 As Integer = 0
            Dim GiorniTotP1 As Integer = 0
            ' Each count is split by DividiGiorni and rounded the same way: more than 15 days make
            ' a month, and a month count above 12 rolls into a year.
            DividiGiorni(GiorniTotali, AnniTotP1, MesiTotP1, GiorniTotP1, GiPrerGiur)
            If GiorniTotP1 > 15 Then
                GiorniTotP1 = 0
                MesiTotP1 += 1
                If MesiTotP1 > 12 Then
                    MesiTotP1 = 0
                    AnniTotP1 += 1
                End If
            End If

            '-------- giorni giuridici
            Dim AnniNC1 As Integer = 0
            Dim MesiNC1 As Integer = 0
            Dim GiorniNC1 As Integer = 0
            DividiGiorni(GiorniGiuridici, AnniNC1, MesiNC1, GiorniNC1, GiPrerGiur)
            If GiorniNC1 > 15 Then
                GiorniNC1 = 0
                MesiNC1 += 1
                If MesiNC1 > 12 Then
                    MesiNC1 = 0
                    AnniNC1 += 1
                End If
            End If

            '-------- differenza
            Dim A31 As Integer = 0
            Dim M31 As Integer = 0
            Dim G31 As Integer = 0
            DividiGiorni(GiorniTotali - GiorniGiuridici, A31, M31, G31, GiPrerGiur)
            If G31 > 15 Then
                G31 = 0
                M31 += 1
                If M31 > 12 Then
                    M31 = 0
                    A31 += 1
                End If
            End If

            GiorniGiur95 = GiorniGiuridici
            GiorniTot95 = GiorniTotali
        End If

        Return True
    End Function

End Module
