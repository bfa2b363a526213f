Imports System.Reflection
Imports Xunit
Imports Pensioni_2024

''' <summary>
''' Jobs 23-32: the "Inquadramenti" menu and the left-panel buttons, driven from the main window on
''' employees entered for the test (a teacher hired in 1985, a responsabile amministrativo hired in
''' 1990, a manager, an ATA assistant hired in 2001).
''' </summary>
<Collection("Programma")>
Public Class InquadramentiTests
    Implements IDisposable

    Private ReadOnly Base As MdiFrmBase = Pensioni_2024.My.MyProject.Forms.MdiFrmBase
    Private ReadOnly Anagrafe As FrmAnagrafe = Pensioni_2024.My.MyProject.Forms.FrmAnagrafe

    Public Sub New()
        Base.Show()
        Base.Activate()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        VbAvvioPensione.FlagProva = False
        ' Clearing the record recalculates the career, which may warn about the last entry date.
        Dialoghi(Sub()
                     For Each Codice As String In {"TSTJ001", "TSTJ002", "TSTJ003", "TSTJ004", "NESSUNO"}
                         VBLeggeArchivi.CancellaDipende(Codice)
                     Next
                     VBLeggeArchivi.CreaNuovoDipende()
                 End Sub, Sub(F) F.Close())
        Base.Hide()
    End Sub

    <Fact>
    Public Sub Job23_Career_reconstruction_saves_the_career_rows()
        ' Hired 1/9/1995, confirmed 1/9/1996: the row of 1/1/1996 (motive 110) is added, and all are archived.
        Nuovo("TSTJ002", "Verdi", "01/09/1995", 8)
        Dim Righe As Integer = 0
        Dialoghi(Sub() Base.CmdRicostruzioneCarriera.PerformClick(),
                 Sub(F)
                     Righe = DsCarriera.CarrieraRuolo.Rows.Count
                     If TypeOf F Is FrmImmissioneRuolo Then DirectCast(F, FrmImmissioneRuolo).CmdInserisci.PerformClick()
                     F.Close()
                 End Sub)
        Assert.Equal(Righe + 1, Conta("ServiziRuolo", "TSTJ002"))
        Assert.Equal(1, CInt(Leggi("SELECT COUNT(*) FROM ServiziRuolo WHERE CodiceMotivazione = 110 AND CodiceLavoratore = ?", "TSTJ002")))
        ' Entered in 2012, confirmed in 2014: 2013 does not count, so class 9 comes on 1/9/2022.
        Nuovo("TSTJ001", "Rossi", "10/09/2012", 8)
        Dim Carriera As DataRow() = Nothing
        Dialoghi(Sub() Base.CmdRicostruzioneCarriera.PerformClick(),
            Sub(F)
                Digita(DirectCast(F, FrmImmissioneRuolo).MTxtDataConfermaRuolo, "01/09/2014")
                Carriera = DsCarriera.CarrieraRuolo.Select("AnnoClasseStip = 9")
                F.Close()
            End Sub)
        Assert.Equal(#9/1/2022#, CDate(Carriera.Single()("DataCorrente")))
        Nuovo("TSTJ001", "Rossi", "10/09/1985", 8)
        Dim Mansione As Object = Nothing, Anteprime As Integer = 0, Stipendi As Boolean = False
        Dim Testi As List(Of String) = Dialoghi(Sub() Base.CmdRicostruzioneCarriera.PerformClick(),
            Sub(F)
                If TypeOf F Is FrmImmissioneRuolo Then
                    Dim Ruolo As FrmImmissioneRuolo = DirectCast(F, FrmImmissioneRuolo)
                    Mansione = Ruolo.CmbMansione.SelectedValue
                    ' A teacher is confirmed after a year: from September 1985, 1 September 1986.
                    Digita(Ruolo.MTxtDataConfermaRuolo, "01/09/1986")
                    Carriera = DsCarriera.CarrieraRuolo.Select("", "DataCorrente")
                    Ruolo.CmdInserisci.PerformClick()
                    Ruolo.CmdStampa.PerformClick()
                    Ruolo.CmdStampaTabella.PerformClick()
                    Ruolo.CmdStipendiCarriera.PerformClick()
                    F.Close()
                Else
                    Anteprime += If(TypeOf F Is ClsPrintPreviewDialogSelectPrinter, 1, 0)
                    Stipendi = Stipendi OrElse TypeOf F Is FrmStipendiCarriera
                    F.Close()
                End If
            End Sub)
        ' The job combo shows the employee's job, so "Inserisci" asks nothing; the prints run
        ' without errors and each opens a preview.
        Assert.Equal(8, CInt(Mansione))
        Assert.Empty(Testi)
        Assert.Equal(2, Anteprime)
        Assert.True(Stipendi)
        ' Entered 10/09/1985: at 31/12/1995 10 years 4 months, class 8 of the old bands (8-13); on
        ' 1/1/1996 class 9 of the 1996 bands (9-14), class 15 five years later.
        Assert.Equal({101, 104}, Carriera.Take(2).Select(Function(r) CInt(r("CodiceMotivazione"))))
        Assert.Equal(#9/1/1986#, CDate(Carriera(1)("DataCorrente")))
        Dim Fine95 As DataRow = Carriera.Single(Function(r) CDate(r("DataCorrente")) = #12/31/1995#)
        Assert.Equal("8-13/0", Fine95("NomeClasseStip"))
        ' Before 1996 the walk goes on from the confirmation year (1 year): class 3 after 3 years on
        ' 1/9/1988, class 8 after 8 on 1/9/1993, and 10 years 4 months at the end of 1995.
        Assert.Equal({#9/1/1988#, #9/1/1993#}, Carriera.Where(Function(r) CInt(r("CodiceMotivazione")) = 137 And CDate(r("DataCorrente")) < #1/1/1996#).Select(Function(r) CDate(r("DataCorrente"))))
        Assert.Equal({3, 8}, Carriera.Where(Function(r) CInt(r("CodiceMotivazione")) = 137 And CDate(r("DataCorrente")) < #1/1/1996#).Select(Function(r) CInt(r("AnnoClasseStip"))))
        Assert.Equal("10/4", Fine95("AnniGiuridici").ToString & "/" & Fine95("MesiGiuridici").ToString)
        Assert.Equal(9, CInt(Carriera.Single(Function(r) CDate(r("DataCorrente")) = #1/1/1996#)("AnnoClasseStip")))
        Assert.Equal(15, CInt(Carriera.Single(Function(r) CDate(r("DataCorrente")) = #1/1/2001#)("AnnoClasseStip")))
        ' "Inserisci" archives every row (none has motive 105) in ServiziRuolo, in the database too.
        Assert.Equal(Carriera.Length, Conta("ServiziRuolo", "TSTJ001"))
        Assert.Equal("8-13/0", Leggi("SELECT NomeClasseStipendio FROM ServiziRuolo WHERE CodiceMotivazione = 109 AND CodiceLavoratore = ?", "TSTJ001"))
        ' A second "Inserisci" asks before replacing the rows; "No" keeps them.
        Testi = Dialoghi(Sub() Base.MnuRicostruzioneCarriera.PerformClick(),
                         Sub(F)
                             If TypeOf F Is FrmImmissioneRuolo Then DirectCast(F, FrmImmissioneRuolo).CmdInserisci.PerformClick()
                             F.Close()
                         End Sub, "Dato presente")
        Assert.Contains("Inserimento annullato", Testi)
        Assert.Equal(Carriera.Length, Conta("ServiziRuolo", "TSTJ001"))
    End Sub

    <Fact>
    Public Sub Job24_Preruolo_time_counted_for_the_career()
        Nuovo("TSTJ001", "Rossi", "10/09/1985", 8)
        Dim Valide As String = ""
        Dim Caselle As String = ""
        Dialoghi(Sub() Base.MnuRicostruzioneCarriera.PerformClick(),
            Sub(F)
                If TypeOf F Is FrmCalcolaPreruoloUtile_Pensione Then
                    Dim Preruolo As FrmCalcolaPreruoloUtile_Pensione = DirectCast(F, FrmCalcolaPreruoloUtile_Pensione)
                    Digita(Preruolo.TxtAnniPreruolo_Richiesti, "5")
                    Digita(Preruolo.TxtMesiPreruolo_Richiesti, "6")
                    Digita(Preruolo.TxtAnniPreruolo_NonValidi, "1")
                    Digita(Preruolo.TxtMesiPreruolo_NonValidi, "8")
                    Valide = Preruolo.EtiAnniPreruolo_Validi.Text & "/" & Preruolo.EtiMesiPreruolo_Validi.Text & "/" & Preruolo.EtiGiorniPreruolo_Validi.Text
                    Preruolo.CmdInserisci.PerformClick()
                ElseIf TypeOf F Is FrmImmissioneRuolo Then
                    Dim Carriera As FrmImmissioneRuolo = DirectCast(F, FrmImmissioneRuolo)
                    Carriera.CmdCalcolaPreruolo.PerformClick()
                    Caselle = Carriera.TxtAnniPreruolo.Text & "/" & Carriera.TxtMesiPreruolo.Text & "/" & Carriera.TxtGiorniPreruolo.Text
                    F.Close()
                Else
                    F.Close()
                End If
            End Sub)
        ' 5 years 6 months asked less 1 year 8 months not valid: 1980 - 600 = 1380 days of 360 a year.
        Assert.Equal("3/10/0", Valide)
        Assert.Equal("3/10/0", Caselle)
        Assert.Equal(3, DatiAnagrafe.C_Carriera.AnniPreruolo(True))
        Assert.Equal(10, DatiAnagrafe.C_Carriera.MesiPreruolo(True))
        ' A teacher (20 years) placed on 1/9/1990 with 14 years of legal seniority recovers it 6
        ' years later; with more than 20 years the placement date itself.
        Assert.Equal(#9/1/1996#, VbInquadramenti.EldazaFDataRecuperoAnzianita(#9/1/1990#, 1, 5040))
        Assert.Equal(#9/1/1990#, VbInquadramenti.EldazaFDataRecuperoAnzianita(#9/1/1990#, 1, 7300))
    End Sub

    <Fact>
    Public Sub Job25_Classification_1996_and_its_initial_data()
        Nuovo("TSTJ001", "Rossi", "10/09/1985", 8)
        Dim Esito As New Dictionary(Of String, String)
        Dim Testi As List(Of String) = Dialoghi(Sub() Base.CmdInquadro96.PerformClick(),
            Sub(F)
                If TypeOf F Is FrmDatiInizialiInput Then
                    Dim Iniziali As FrmDatiInizialiInput = DirectCast(F, FrmDatiInizialiInput)
                    Esito("Riferimento") = Iniziali.EtiDataRiferimento.Text
                    Iniziali.TxtAnniGiuridici.Text = "12"
                    Iniziali.TxtMesiGiuridici.Text = "x"
                    Iniziali.TxtAnniEconomici.Text = "0"
                    Iniziali.TxtMesiEconomici.Text = "0"
                    Iniziali.CmdInserisci.PerformClick()
                    Iniziali.TxtMesiGiuridici.Text = "2"
                    Iniziali.CmdInserisci.PerformClick()
                ElseIf TypeOf F Is FrmInquadramento96 Then
                    Dim Inquadro As FrmInquadramento96 = DirectCast(F, FrmInquadramento96)
                    Esito("Mansione") = CStr(Inquadro.CmbTipoMansione.SelectedValue)
                    Scegli(Inquadro.CmbTipoMansione, 8)
                    Digita(Inquadro.TxtAnniGiuridici, "10")
                    Digita(Inquadro.TxtMesiGiuridici, "4")
                    Digita(Inquadro.TxtAnniEconomici, "0")
                    Digita(Inquadro.TxtMesiEconomici, "0")
                    Inquadro.CmdCalcola.PerformClick()
                    For Each Etichetta As Label In {Inquadro.EtiClasse95, Inquadro.Eticlasse96, Inquadro.Etiannimancanti, Inquadro.Etiprossimocambio}
                        Esito(Etichetta.Name) = Etichetta.Text
                    Next
                    Dim Pagina(75) As TipoDatiStampa
                    Inquadro.RptInquadro96(Pagina)
                    Esito("Stampa95") = Pagina.First(Function(T) T.Nome = "classe95").Testo
                    Inquadro.CmdInserisci.PerformClick()
                    Inquadro.CmdStampa.PerformClick()
                    Inquadro.CmdDatiInizialiCarriera.PerformClick()
                    Esito("Mancanti2") = Inquadro.Etiannimancanti.Text
                    Esito("Cambio2") = Inquadro.Etiprossimocambio.Text
                    F.Close()
                Else
                    Esito("Anteprima") = F.GetType.Name
                    F.Close()
                End If
            End Sub)
        ' The employee's job is preselected. 10 years 4 months at the end of 1995: class 8 of the
        ' old bands, 9 of the 1996 ones, 5 years to class 15.
        Assert.Equal("8", Esito("Mansione"))
        Assert.Equal("8-13/0", Esito("EtiClasse95"))
        Assert.Equal("9", Esito("Eticlasse96"))
        ' The printed salary position of 1995 shows the class of 1995 beside it.
        Assert.Equal("8-13/0", Esito("Stampa95"))
        Assert.Equal("5", Esito("Etiannimancanti"))
        Assert.Equal("01/01/2001", Esito("Etiprossimocambio"))
        Assert.Equal("ClsPrintPreviewDialogSelectPrinter", Esito("Anteprima"))
        ' "Inserisci" saves the 1996 row and the class change of 2001.
        Assert.Equal(2, Conta("ServiziRuolo", "TSTJ001"))
        Assert.Equal(#1/1/2001#, CDate(Leggi("SELECT DataInizio FROM ServiziRuolo WHERE CodiceMotivazione = 100 AND AnnoClasseStipendio = 15 AND CodiceLavoratore = ?", "TSTJ001")))
        ' "Dati Iniziali" at 31/12/1995 refuses a month that is not a number, then takes 12 years
        ' 2 months: 3 years to class 15.
        Assert.Equal("31/12/1995", Esito("Riferimento"))
        Assert.Contains("Il dato inserito è errato", Testi)
        Assert.Equal("3", Esito("Mancanti2"))
        Assert.Equal("01/01/1999", Esito("Cambio2"))

        ' Another session has stored a row of 1/1/1996 first: the update fails and says so, the
        ' rows stay to be saved, and "Inserisci" again, once that row is gone, stores them.
        Nuovo("TSTJ001", "Rossi", "10/09/1985", 8)
        Leggi("INSERT INTO ServiziRuolo (CodiceLavoratore, DataInizio, CodiceMotivazione) VALUES (?, '1996-01-01 00:00:00', 110)", "TSTJ001")
        Testi = Dialoghi(Sub() Base.CmdInquadro96.PerformClick(),
            Sub(F)
                Dim Inquadro As FrmInquadramento96 = DirectCast(F, FrmInquadramento96)
                Digita(Inquadro.TxtAnniGiuridici, "10")
                Digita(Inquadro.TxtMesiGiuridici, "4")
                Digita(Inquadro.TxtAnniEconomici, "0")
                Digita(Inquadro.TxtMesiEconomici, "0")
                Inquadro.CmdInserisci.PerformClick()
                Leggi("DELETE FROM ServiziRuolo WHERE CodiceLavoratore = ?", "TSTJ001")
                Inquadro.CmdInserisci.PerformClick()
                F.Close()
            End Sub)
        Assert.Single(Testi, Function(T) T.StartsWith("Si è verificato il seguente errore"))
        Assert.Equal(2, Conta("ServiziRuolo", "TSTJ001"))

        ' 35 years at the end of 1995, the top class: no month is left to spread an instalment
        ' over, so none is written and the row is completed, in both routines.
        Dim Quadro As DataTable = VbInquadramenti.DsInquadramenti.Tables("Inquadro96").Clone()
        For Each Routine As Action(Of DataRow) In {Sub(R) DatiAnagrafe.C_Carriera.EldazaInquadramento96(8, 8, 420, 0, 420, R),
                                                   Sub(R) VbInquadramenti.EldazaInquadramento96(8, 8, 420, 0, 420, R)}
            Dim Riga As DataRow = Quadro.Rows.Add()
            Assert.Empty(Dialoghi(Sub() Routine(Riga), Sub(F) F.Close()))
            Assert.Equal(DataRowState.Unchanged, Riga.RowState)
            Assert.Equal(0D, CDec(Riga("Rateo96Annuale")))
        Next
    End Sub

    <Fact>
    Public Sub Job26_Change_of_role_timing()
        Nuovo("TSTJ001", "Rossi", "10/09/1985", 8)
        Dim Esito As New Dictionary(Of String, String)
        Dialoghi(Sub() Base.CmdTemporizzazione.PerformClick(),
            Sub(F)
                If TypeOf F Is FrmInquadramentoCambioMansione Then
                    Dim Cambio As FrmInquadramentoCambioMansione = DirectCast(F, FrmInquadramentoCambioMansione)
                    Esito("Data") = Cambio.TDataCalcolo.Text
                    Scegli(Cambio.CmbMansionePrecedente, 5)
                    Scegli(Cambio.CmbMansioneSuccessiva, 7)
                    Cambio.CmdCalcola.PerformClick()
                    For Each Etichetta As Label In {Cambio.EtiClasseIniziale, Cambio.Etistipmat, Cambio.EtiClasseAssegnata, Cambio.EtiStipInf, Cambio.EtiStipSup, Cambio.EtiClassesuccessiva}
                        Esito(Etichetta.Name) = Etichetta.Text
                    Next
                    Cambio.CmdStampa.PerformClick()
                    F.Close()
                Else
                    Esito("Anteprima") = F.GetType.Name
                    F.Close()
                End If
            End Sub)
        ' 29 years 8 months as a primary teacher (level 60) on 1/9/2007: class 28, 24500 x 0.76 x
        ' 1.48 = 27558 euro. As a middle school teacher (level 70) 27558 falls between class 21
        ' (26300 x 0.76 x 1.36 = 27184) and class 28 (26300 x 0.76 x 1.48 = 29582).
        Assert.Equal("01/09/2007", Esito("Data"))
        Assert.Equal("28", Esito("EtiClasseIniziale"))
        Assert.Equal("27.558", Esito("Etistipmat"))
        Assert.Equal("21", Esito("EtiClasseAssegnata"))
        Assert.Equal("27.184", Esito("EtiStipInf"))
        Assert.Equal("29.582", Esito("EtiStipSup"))
        Assert.Equal("28", Esito("EtiClassesuccessiva"))
        Assert.Equal("ClsPrintPreviewDialogSelectPrinter", Esito("Anteprima"))
        ' Opened again, the form fills its fields without calculating on the way.
        Assert.Empty(Dialoghi(Sub() Base.CmdTemporizzazione.PerformClick(), Sub(F) DirectCast(F, FrmInquadramentoCambioMansione).CmdChiudi.PerformClick()))
    End Sub

    <Fact>
    Public Sub Job27_28_DSGA_timing_and_career_2000()
        Nuovo("TSTJ002", "Verdi", "01/09/1990", 3)
        Dim Esito As New Dictionary(Of String, String)
        Dialoghi(Sub() Base.MnuDGSATemporizzazione.PerformClick(),
            Sub(F)
                Dim Dsga As FrmDSGATemporizzazione_2000 = DirectCast(F, FrmDSGATemporizzazione_2000)
                Digita(Dsga.TxtAnniGiuridici, "10")
                Digita(Dsga.TxtMesiGiuridici, "0")
                Dsga.CmdCalcola.PerformClick()
                For Each Etichetta As Label In {Dsga.EtiStipInDirettAmm, Dsga.EtiStipInRespAmm, Dsga.EtiDiffStipIn, Dsga.EtiDiffStipIn70, Dsga.EtiClasseAssegnata}
                    Esito(Etichetta.Name) = Etichetta.Text
                Next
                Dsga.CmdInserisci.PerformClick()
                ' "Chiudi" disposes the form, so the next opening binds its labels afresh.
                Dsga.CmdChiudi.PerformClick()
            End Sub)
        ' 1996 table in lire, class 0: level 80 27200 x 0.42 x 1936.27 and level 50 21500 x 0.42 x
        ' 1936.27, to the thousand; the difference and its 70%.
        Assert.Equal("22.120.000", Esito("EtiStipInDirettAmm"))
        Assert.Equal("17.485.000", Esito("EtiStipInRespAmm"))
        Assert.Equal("4.635.000", Esito("EtiDiffStipIn"))
        Assert.Equal("3.244.500", Esito("EtiDiffStipIn70"))
        ' Two DSGA rows (job code 12) from 1/9/2000, kept in memory until the employee is saved.
        Dim Righe As DataRow() = DsArcPensDip.ServiziRuolo.Select("CodiceLavoratore = 'TSTJ002'", "DataInizio")
        Assert.Equal(2, Righe.Length)
        Assert.Equal(#9/1/2000#, CDate(Righe(0)("DataInizio")))
        Assert.Equal(12, CInt(Righe(0)("CodiceMansione")))
        Assert.Equal(CInt(Esito("EtiClasseAssegnata")), CInt(Righe(0)("AnnoClasseStipendio")))
        ' "Dati Iniziali" opened again starts from no legal months, not from those typed before.
        Dim Mesi As New List(Of String)
        For Each Volta As Integer In {1, 2}
            Dialoghi(Sub() Base.MnuDGSATemporizzazione.PerformClick(),
                Sub(F)
                    If TypeOf F Is FrmDatiInizialiInput Then
                        Dim Iniziali As FrmDatiInizialiInput = DirectCast(F, FrmDatiInizialiInput)
                        Mesi.Add(Iniziali.TxtMesiGiuridici.Text)
                        Iniziali.TxtMesiGiuridici.Text = "4"
                        Iniziali.CmdInserisci.PerformClick()
                    Else
                        DirectCast(F, FrmDSGATemporizzazione_2000).CmdDatiInizialiCarriera.PerformClick()
                        DirectCast(F, FrmDSGATemporizzazione_2000).CmdChiudi.PerformClick()
                    End If
                End Sub)
        Next
        Assert.Equal({"0", "0"}, Mesi)

        ' Job 28 is open only in the trial mode that CambiaSettore switches on.
        Assert.Contains("Attenzione: quadro non attivo", Dialoghi(Sub() Base.MnuDGSARicostruzioneCarriera.PerformClick(), Sub(F) F.Close())(0))
        VbAvvioPensione.FlagProva = True
        Dim Carriera As DataRow() = Nothing
        Dialoghi(Sub() Base.MnuDGSARicostruzioneCarriera.PerformClick(),
            Sub(F)
                Dim Dsga As FrmDGSARicostruzioneCarriera = DirectCast(F, FrmDGSARicostruzioneCarriera)
                Digita(Dsga.TxtAnniGiuridici, "10")
                Dsga.CmdCalcola.PerformClick()
                Carriera = DsCarriera.CarrieraRuolo.Select("", "DataCorrente")
                F.Close()
            End Sub)
        ' 10 years on 1/9/2000: class 9 of the 1996 bands, class 15 five years later.
        Assert.Equal(#9/1/2000#, CDate(Carriera(0)("DataCorrente")))
        Assert.Equal(9, CInt(Carriera(0)("AnnoClasseStip")))
        Assert.Equal(#9/1/2005#, CDate(Carriera(1)("DataCorrente")))
        Assert.Equal(15, CInt(Carriera(1)("AnnoClasseStip")))
    End Sub

    <Fact>
    Public Sub Job29_30_Manager_start_date_and_monthly_pay()
        Nuovo("TSTJ003", "Bruni", "01/09/1995", 13)
        ' Without a start date the pay form asks for it first.
        Assert.Equal({"Manca la data di inizio carriera dirigente"}, Dialoghi(Sub() Base.MnuDirigenti_Stipendi.PerformClick(), Sub(F) F.Close()))
        Dialoghi(Sub() Base.MnuDirigente_DataIniziale.PerformClick(),
            Sub(F)
                Dim Data As FrmDirigente_DataIniziale = DirectCast(F, FrmDirigente_DataIniziale)
                Digita(Data.MtxtDataInizioCarrieraDirigente, "01/09/2010")
                Data.CmdInserisci.PerformClick()
            End Sub)
        Assert.Equal(#9/1/2010#, CDate(Leggi("SELECT DataInizio FROM ServiziRuolo WHERE CodiceMotivazione = 130 AND CodiceMansione = 13 AND CodiceLavoratore = ?", "TSTJ003")))

        Dim Esito As New Dictionary(Of String, String)
        Dim Testi As List(Of String) = Dialoghi(Sub() Base.MnuDirigenti_Stipendi.PerformClick(),
            Sub(F)
                If TypeOf F Is FrmDirigenti_Stipendi Then
                    Dim Paga As FrmDirigenti_Stipendi = DirectCast(F, FrmDirigenti_Stipendi)
                    Esito("Inizio") = Paga.EtiDataInizioCarrieraDirigente.Text
                    ' The form opens on a month of the start year: March is picked.
                    Paga.CmbMeseStipendio.Focus()
                    Paga.CmbMeseStipendio.SelectedIndex = 2
                    Esito("Valuta") = Paga.EtiCodiceValuta.Text & " " & Paga.EtiDataInizioCarrieraDirigente.Text
                    Importi(Paga, "3000")
                    Clic(Paga.CmdCalcola)
                    Esito("Totale") = Paga.EtiTotale_Complessivo.Text
                    Clic(Paga.CmdElimina)
                    Clic(Paga.CmdNuovo)
                    ' The next month: the year typed key by key, the month left as proposed. The caret
                    ' is left where the last year ended, so the box is selected before typing.
                    Paga.MTxtAnnoStipendio.SelectAll()
                    Tasti(Paga.MTxtAnnoStipendio, "2009")
                    Esito("Mese") = Paga.CmbMeseStipendio.Text
                    Importi(Paga, "2900")
                    Clic(Paga.CmdSalva)
                    Clic(Paga.CmdInserisci)
                    Clic(Paga.CmdStampa)
                    Clic(Paga.CmdNuovo)
                    Esito("Nuovo") = Paga.MTxtAnnoStipendio.Text & " " & Paga.CmbMeseStipendio.Text
                    ' An empty year fails validation and keeps the focus in its box.
                    Paga.MTxtAnnoStipendio.SelectAll()
                    Tasti(Paga.MTxtAnnoStipendio, "2011")
                    Clic(Paga.CmdAnnulla)
                    F.Close()
                Else
                    Esito("Anteprima") = F.GetType.Name
                    F.Close()
                End If
            End Sub, "Elimino")
        Assert.Equal("01/09/2010", Esito("Inizio"))
        ' March 2010 is in euro.
        Assert.Equal("Eu Euro", Esito("Valuta"))
        ' 3000 + 20 + 500 + 1000 + 800 + 300 + 100.
        Assert.Equal("5.720,00", Esito("Totale"))
        Assert.Equal("Settembre", Esito("Mese"))
        Assert.Equal("ClsPrintPreviewDialogSelectPrinter", Esito("Anteprima"))
        Assert.Equal(3000D, CDec(Leggi("SELECT StipendioBase FROM CompensiMensiliDirigenti WHERE Anno = 2010 AND NumeroMese = 3 AND CodiceValuta = 'Eu' AND CodiceLavoratore = ?", "TSTJ003")))
        Assert.Equal(2900D, CDec(Leggi("SELECT StipendioBase FROM CompensiMensiliDirigenti WHERE Anno = 2009 AND NumeroMese = 9 AND CodiceValuta = 'Eu' AND CodiceLavoratore = ?", "TSTJ003")))
        ' "Inserisci" copies the months with their currency into the monthly pay: base 3000 + 20,
        ' IIS 500, position and result pay 2100, accessory 100.
        Assert.Equal(3020D, CDec(Leggi("SELECT Stipendio FROM CompensiMensiliTotali WHERE Anno = 2010 AND NumeroMese = 3 AND CodiceValuta = 'Eu' AND CodiceLavoratore = ?", "TSTJ003")))
        Assert.Equal(2100D, CDec(Leggi("SELECT AltriCompensi02 FROM CompensiMensiliTotali WHERE Anno = 2010 AND NumeroMese = 3 AND CodiceLavoratore = ?", "TSTJ003")))
        Assert.Equal(2920D, CDec(Leggi("SELECT Stipendio FROM CompensiMensiliTotali WHERE Anno = 2009 AND NumeroMese = 9 AND CodiceValuta = 'Eu' AND CodiceLavoratore = ?", "TSTJ003")))
        Assert.Equal(5720D, CDec(DsArcPensDip.CompensiMensiliTotali.Select("CodiceLavoratore = 'TSTJ003' AND Anno = 2010")(0)("TotaleStipendio")))
        ' No message on the way but the question of "Elimina", answered "No", which keeps the
        ' month; "Nuovo" starts an empty month that "Annulla" drops.
        Assert.Equal({"Elimino il record corrente. Continuo?"}, Testi)
        Assert.Equal(" Settembre", Esito("Nuovo"))
        Assert.Equal(2, DsArcPensDip.CompensiMensiliDirigenti.Select("CodiceLavoratore = 'TSTJ003'").Length)

        ' Another manager, from 01/09/2009. "Chiudi" at once, answered "No", closes the form with the
        ' optional amounts empty as the form shows them.
        Nuovo("TSTJ001", "Neri", "01/09/1995", 13)
        Dialoghi(Sub() Base.MnuDirigente_DataIniziale.PerformClick(),
            Sub(F)
                Digita(DirectCast(F, FrmDirigente_DataIniziale).MtxtDataInizioCarrieraDirigente, "01/09/2009")
                DirectCast(F, FrmDirigente_DataIniziale).CmdInserisci.PerformClick()
            End Sub)
        Dim Domanda As String = "Dati non inseriti" & Chr(13) & "Li inserisco?"
        Assert.Equal({Domanda}, Dialoghi(Sub() Base.MnuDirigenti_Stipendi.PerformClick(), Sub(F) Clic(DirectCast(F, FrmDirigenti_Stipendi).CmdChiudi), "Dati non"))
        Assert.True(Base.Enabled)
        ' Opened again: "Nuovo" on the empty month the form opens with keeps it and starts the next,
        ' whose year is typed. November picked there: the form proposes the base pay of its tables,
        ' and "Salva" stores what it shows, which "Inserisci" copies. "Nuovo" starts a month showing
        ' the same amounts, January 2016 with its own base pay, which "Nuovo" keeps and "Salva"
        ' stores; "Chiudi" after saving closes too.
        Testi = Dialoghi(Sub() Base.MnuDirigenti_Stipendi.PerformClick(),
            Sub(F)
                Dim Paga As FrmDirigenti_Stipendi = DirectCast(F, FrmDirigenti_Stipendi)
                Clic(Paga.CmdNuovo)
                Paga.MTxtAnnoStipendio.SelectAll()
                Tasti(Paga.MTxtAnnoStipendio, "2009")
                Paga.CmbMeseStipendio.Focus()
                Paga.CmbMeseStipendio.SelectedIndex = 10
                Esito("Proposta") = Paga.CmbMeseStipendio.Text & " " & Paga.TxtStipendioBase.Text & " " & Paga.TxtAdPersonam.Text & "."
                Clic(Paga.CmdCalcola)
                Esito("Totale") = Paga.EtiTotale_Complessivo.Text
                Clic(Paga.CmdSalva)
                Clic(Paga.CmdInserisci)
                Clic(Paga.CmdNuovo)
                Paga.MTxtAnnoStipendio.SelectAll()
                Tasti(Paga.MTxtAnnoStipendio, "2016")
                Paga.CmbMeseStipendio.Focus()
                Paga.CmbMeseStipendio.SelectedIndex = 0
                Esito("Nuovo") = Paga.TxtStipendioBase.Text & " " & Paga.TxtRetribuzionePosizione_Fissa.Text & " " & Paga.EtiTotale_Complessivo.Text
                ' January kept by "Nuovo" before it is saved: a month started (June 2002, with its
                ' tables' base pay) and dropped.
                Clic(Paga.CmdNuovo)
                Paga.MTxtAnnoStipendio.SelectAll()
                Tasti(Paga.MTxtAnnoStipendio, "2002")
                Paga.CmbMeseStipendio.Focus()
                Paga.CmbMeseStipendio.SelectedIndex = 5
                Esito("2002") = Paga.TxtStipendioBase.Text
                Clic(Paga.CmdAnnulla)
                Clic(Paga.CmdSalva)
                Clic(Paga.CmdChiudi)
            End Sub, "Dati non")
        ' The other amounts are those of the last month entered (Bruni's), which a new month proposes;
        ' the optional ones stay empty.
        Assert.Equal("Novembre 3331,61 .", Esito("Proposta"))
        Assert.Equal("5.551,61", Esito("Totale"))
        Assert.Equal("3347,61 1000 5.567,61", Esito("Nuovo"))
        Assert.Equal("2866,92", Esito("2002"))
        Assert.Equal({Domanda}, Testi)
        Assert.True(Base.Enabled)
        Assert.Equal("3331.61 1000 ", CStr(Leggi("SELECT StipendioBase || ' ' || RetribuzionePosizione_Fissa || ' ' || IFNULL(AdPersonam, '') FROM CompensiMensiliDirigenti WHERE Anno = 2009 AND NumeroMese = 11 AND CodiceLavoratore = ?", "TSTJ001")))
        Assert.Equal(3351.61D, CDec(Leggi("SELECT Stipendio FROM CompensiMensiliTotali WHERE Anno = 2009 AND NumeroMese = 11 AND CodiceLavoratore = ?", "TSTJ001")))
        Assert.Equal("3347.61 1000", CStr(Leggi("SELECT StipendioBase || ' ' || RetribuzionePosizione_Fissa FROM CompensiMensiliDirigenti WHERE Anno = 2016 AND NumeroMese = 1 AND CodiceLavoratore = ?", "TSTJ001")))
        Dim Mese As DataRow = DsArcPensDip.CompensiMensiliDirigenti.Select("CodiceLavoratore = 'TSTJ001'", "Anno, NumeroMese")(0)
        Assert.Equal("2009 9 Eu", Mese("Anno") & " " & Mese("NumeroMese") & " " & Mese("CodiceValuta"))
        ' The start date corrected on the form opened again is stored.
        Dialoghi(Sub() Base.MnuDirigente_DataIniziale.PerformClick(),
            Sub(F)
                Digita(DirectCast(F, FrmDirigente_DataIniziale).MtxtDataInizioCarrieraDirigente, "01/10/2009")
                DirectCast(F, FrmDirigente_DataIniziale).CmdInserisci.PerformClick()
            End Sub)
        Assert.Equal(#10/1/2009#, CDate(Leggi("SELECT DataInizio FROM ServiziRuolo WHERE CodiceMansione = 13 AND CodiceLavoratore = ?", "TSTJ001")))
        ' "Salva - Nuovo" stores the month typed, March 2017, and starts an empty one, dropped with
        ' "Annulla" once a year is typed (an empty year keeps the focus).
        Dim Prossimo As String = ""
        Dialoghi(Sub() Base.MnuDirigenti_Stipendi.PerformClick(),
            Sub(F)
                Dim Paga As FrmDirigenti_Stipendi = DirectCast(F, FrmDirigenti_Stipendi)
                Clic(Paga.CmdNuovo)
                Paga.MTxtAnnoStipendio.SelectAll()
                Tasti(Paga.MTxtAnnoStipendio, "2017")
                Paga.CmbMeseStipendio.Focus()
                Paga.CmbMeseStipendio.SelectedIndex = 2
                Importi(Paga, "3500")
                Clic(Paga.CmdSalva_Nuovo)
                Prossimo = Paga.MTxtAnnoStipendio.Text & " " & Paga.CmbMeseStipendio.Text
                Paga.MTxtAnnoStipendio.SelectAll()
                Tasti(Paga.MTxtAnnoStipendio, "2018")
                Clic(Paga.CmdAnnulla)
                F.Close()
            End Sub)
        Assert.Equal(3500D, CDec(Leggi("SELECT StipendioBase FROM CompensiMensiliDirigenti WHERE Anno = 2017 AND NumeroMese = 3 AND CodiceLavoratore = ?", "TSTJ001")))
        Assert.Equal(" Settembre", Prossimo)
    End Sub

    ''' <summary>
    ''' The amounts of a manager's month typed box by box, the base pay given; the optional ones the
    ''' form shows empty (ad personam, other items, regency, other accessory pay) are left so.
    ''' </summary>
    Private Shared Sub Importi(Paga As FrmDirigenti_Stipendi, Base As String)
        For Each Importo In {Paga.TxtStipendioBase, Paga.TxtVacanza, Paga.TxtContingenza, Paga.TxtRetribuzionePosizione_Fissa, Paga.TxtRetribuzionePosizione_Variabile, Paga.TxtRetribuzioneRisultato, Paga.TxtCompensiAccessori}.Zip({Base, "20", "500", "1000", "800", "300", "100"}, Function(C, V) New With {C, V})
            Digita(Importo.C, Importo.V)
        Next
    End Sub

    <Fact>
    Public Sub Job31_Initial_career_data_from_the_menu()
        Nuovo("TSTJ001", "Rossi", "10/09/1985", 8)
        Dim Inserisci As Boolean = True
        Dialoghi(Sub() Base.MnuDatiInizialiCarriera.PerformClick(),
            Sub(F)
                Inserisci = DirectCast(F, FrmDatiInizialiInput).CmdInserisci.Visible
                F.Close()
            End Sub)
        Assert.False(Inserisci)
    End Sub

    <Fact>
    Public Sub Job32_ATA_economic_position()
        Nuovo("TSTJ004", "Gialli", "01/09/1990", 2)
        Assert.Contains("Per inserire le posizioni economiche è necessario inserire i servizi di ruolo", Dialoghi(Sub() Base.CmdPosizioniEconomicheATA.PerformClick(), Sub(F) F.Close(), "I dati sono cambiati"))
        Dialoghi(Sub() Base.CmdRicostruzioneCarriera.PerformClick(),
                 Sub(F)
                     DirectCast(F, FrmImmissioneRuolo).CmdInserisci.PerformClick()
                     F.Close()
                 End Sub)
        Dim Prima As Integer = Conta("ServiziRuolo", "TSTJ004"), Rifiutata As Integer = 0
        Dim Testi As List(Of String) = Dialoghi(Sub() Base.CmdPosizioniEconomicheATA.PerformClick(),
            Sub(F)
                Dim Posizione As FrmPosizioneEconomica = DirectCast(F, FrmPosizioneEconomica)
                ' The combo already shows the first position: chosen again, the row gets it all the same.
                Posizione.CmbPosizioneEconomica.Focus()
                Posizione.CmbPosizioneEconomica.SelectedIndex = 0
                Digita(Posizione.TxtImportoPosizione, "600")
                Digita(Posizione.MtxtDataIniziale, "01/09/2008")
                Clic(Posizione.CmdSalva)
                Rifiutata = Conta("ServiziRuolo", "TSTJ004")
                Digita(Posizione.MtxtDataIniziale, "01/09/2010")
                Clic(Posizione.CmdSalva)
                Clic(Posizione.CmdChiudi)
            End Sub, "I dati sono cambiati")
        ' A date before 2009 is refused and nothing is saved.
        Assert.Contains("La data sembra errata, è precedente all'inizio posizione economica", Testi)
        Assert.Equal(Prima, Rifiutata)
        ' "Chiudi" disposed the form: it is made again over the service rows now in memory.
        Dim Mansione As String = ""
        Assert.Empty(Dialoghi(Sub() Base.CmdPosizioniEconomicheATA.PerformClick(),
                              Sub(F)
                                  Dim Posizione As FrmPosizioneEconomica = DirectCast(F, FrmPosizioneEconomica)
                                  Mansione = Posizione.EtiNomeMansione.Text
                                  Clic(Posizione.CmdNuovo)
                                  Posizione.CmbPosizioneEconomica.Focus()
                                  Posizione.CmbPosizioneEconomica.SelectedIndex = 1
                                  Digita(Posizione.TxtImportoPosizione, "1200")
                                  Digita(Posizione.MtxtDataIniziale, "01/09/2016")
                                  Clic(Posizione.CmdSalva)
                                  ' "aGgiorna" spreads each amount up to the next position, with the empty row of "Nuovo" pending.
                                  Clic(Posizione.CmdNuovo)
                                  Clic(Posizione.CmdAggiorna)
                                  Clic(Posizione.CmdChiudi)
                              End Sub).Where(Function(T) Not T.StartsWith("I dati sono cambiati")))
        Assert.Equal("Assistente amministrativo", Mansione)
        ' Closed with the empty row pending, the window gives the main window back.
        Assert.True(Base.Enabled)
        ' Both positions saved, each with its amount, and spread.
        Assert.Equal(Prima + 2, Conta("ServiziRuolo", "TSTJ004"))
        Assert.Equal("2010:120:600 2016:121:1200", Leggi("SELECT group_concat(strftime('%Y', DataInizio) || ':' || CodiceMotivazione || ':' || ImportoAdPersonam, ' ') FROM (SELECT * FROM ServiziRuolo WHERE CodiceLavoratore = ? AND CodiceMotivazione IN (120, 121) ORDER BY DataInizio)", "TSTJ004"))
        ' Closing saves the spread amounts, without the empty row.
        Assert.Equal("2010:600 2012:600 2016:1200 2020:1200 2027:1200", Leggi("SELECT group_concat(strftime('%Y', DataInizio) || ':' || ImportoAdPersonam, ' ') FROM (SELECT * FROM ServiziRuolo WHERE CodiceLavoratore = ? AND DataInizio > '2010-01-01' ORDER BY DataInizio)", "TSTJ004"))
    End Sub

    <Fact>
    Public Sub Rules_the_screens_refuse_missing_data_and_wrong_dates()
        Base.mnuNuovo.PerformClick()
        ' ControllaValiditaValori: surname first, then the entry date.
        Assert.Equal({"Necessario Fornire il Cognome"}, Dialoghi(Sub() Base.MnuRicostruzioneCarriera.PerformClick(), Sub(F) F.Close()))
        Digita(Anagrafe.TxtCognome, "Neri")
        Assert.Equal({"La data di Immissione Giuridica è errata oppure è nulla"}, Dialoghi(Sub() Base.MnuInquadramento96.PerformClick(), Sub(F) F.Close()))
        ' Career reconstruction from 1983 on only.
        Nuovo("TSTJ001", "Neri", "01/09/1982", 8)
        Assert.Equal({"La ricostruzione funziona per date di immissioni in ruolo dopo 1982"}, Dialoghi(Sub() Base.MnuRicostruzioneCarriera.PerformClick(), Sub(F) F.Close()))
        ' The 1996 classification only for entries up to 1/1/1996; ATA positions not for teachers.
        Nuovo("TSTJ001", "Neri", "02/01/1996", 8)
        Assert.Equal({"La data di immissione in ruolo è troppo recente"}, Dialoghi(Sub() Base.MnuInquadramento96.PerformClick(), Sub(F) F.Close()))
        Assert.Equal({"Per questa mansione non è previsto il compenso posizione economica"}, Dialoghi(Sub() Base.CmdPosizioniEconomicheATA.PerformClick(), Sub(F) F.Close()))
    End Sub

#Region "Dialoghi e immissione"

    ''' <summary>
    ''' Runs Azione and gives back the text of every message box it shows. A message box is answered
    ''' "Yes" (or "OK"), "No" when its text starts with No; any other modal form goes to Finestra.
    ''' </summary>
    Private Shared Function Dialoghi(Azione As Action, Finestra As Action(Of Form), Optional No As String = Nothing) As List(Of String)
        Dim Testi As New List(Of String)
        Dim Fatti As New HashSet(Of Form)
        Dim Errore As Exception = Nothing
        Dim Timer As New Timer With {.Interval = 100}
        Dim Scadenza As Date = Now.AddSeconds(60)
        Dim Scaduta As String = Nothing
        AddHandler Timer.Tick, Sub()
                                   Dim Dialogo As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(F) F.Modal AndAlso F.Visible)
                                   ' A window that a box failing validation keeps open is closed after a minute, and the test fails.
                                   If Dialogo IsNot Nothing AndAlso Now > Scadenza Then
                                       Scaduta = Dialogo.Name
                                       Dialogo.Dispose()
                                       Return
                                   End If
                                   If Dialogo Is Nothing OrElse Fatti.Contains(Dialogo) Then Return
                                   Fatti.Add(Dialogo)
                                   Dim Campo As FieldInfo = Dialogo.GetType.GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                   If Campo Is Nothing Then
                                       Dialogo.BeginInvoke(Sub()
                                                               Try
                                                                   Finestra(Dialogo)
                                                               Catch ex As Exception
                                                                   ' A step that fails leaves its window open: closed (hidden if it can't), the test ends.
                                                                   Errore = ex
                                                                   Dialogo.Close()
                                                                   If Dialogo.Visible Then Dialogo.Hide()
                                                               End Try
                                                           End Sub)
                                   Else
                                       Dim Testo As String = CStr(Campo.GetValue(Dialogo)).Trim
                                       Testi.Add(Testo)
                                       Dialogo.DialogResult = If(No IsNot Nothing AndAlso Testo.StartsWith(No), DialogResult.No, DialogResult.Yes)
                                   End If
                               End Sub
        Timer.Start()
        Try
            Azione()
        Finally
            Timer.Dispose()
        End Try
        If Scaduta IsNot Nothing Then Throw New TimeoutException(Scaduta & " non si chiude")
        If Errore IsNot Nothing Then Throw Errore
        Return Testi
    End Function

    ''' <summary>
    ''' Picks a job in a combo bound to TabMansione, as the user does from the list.
    ''' </summary>
    Private Shared Sub Scegli(Combo As ComboBox, Mansione As Integer)
        Combo.Focus()
        Combo.SelectedIndex = Enumerable.Range(0, Combo.Items.Count).First(Function(i) CInt(DirectCast(Combo.Items(i), DataRowView)("CodiceMansione")) = Mansione)
    End Sub

    ''' <summary>
    ''' "File" → "Nuovo", the employee typed into FrmAnagrafe, then saved under Codice as "Salva" does
    ''' once registration is confirmed (ControllaSePossibileMemorizza, then SalvaDipende).
    ''' </summary>
    Private Sub Nuovo(Codice As String, Cognome As String, Immissione As String, Mansione As Integer)
        VBLeggeArchivi.CancellaDipende(Codice)
        Dialoghi(Sub()
                     Base.mnuNuovo.PerformClick()
                     Digita(Anagrafe.TxtCognome, Cognome)
                     Digita(Anagrafe.MtxtDataNascita, "10/05/1960")
                     Digita(Anagrafe.MtxtDataImmissioneGiuridica, Immissione)
                     Scegli(Anagrafe.CmbMansione, Mansione)
                 End Sub, Sub(F) F.Close())
        Assert.True(Base.ControllaSePossibileMemorizza())
        Assert.True(VBLeggeArchivi.SalvaDipende(Codice, "NESSUNO", 0))
        Assert.Equal(Codice, DatiAnagrafe.CodiceDipende)
    End Sub

    ''' <summary>
    ''' One value read from ArcPensDip through the program's connection, Codice as the parameter.
    ''' </summary>
    Private Shared Function Leggi(Sql As String, Codice As String) As Object
        Dim Cn As IDbConnection = VbAvvioPensione.CnPensDip
        Cn.Open()
        Try
            Dim Comando As IDbCommand = Cn.CreateCommand()
            Comando.CommandText = Sql
            Dim Parametro As IDbDataParameter = Comando.CreateParameter()
            Parametro.Value = Codice
            Comando.Parameters.Add(Parametro)
            Return Comando.ExecuteScalar()
        Finally
            Cn.Close()
        End Try
    End Function

    Private Shared Function Conta(Tabella As String, Codice As String) As Integer
        Return CInt(Leggi("SELECT COUNT(*) FROM " & Tabella & " WHERE CodiceLavoratore = ?", Codice))
    End Function

#End Region

End Class
