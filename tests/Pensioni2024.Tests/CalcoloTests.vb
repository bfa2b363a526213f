Imports System.Reflection
Imports Xunit
Imports Pensioni_2024

''' <summary>
''' Jobs 21-22 and 42-53: the calculation ("File" → "Calcola"), the results panel and the views
''' of the "Quadri" menu, on employees typed into FrmAnagrafe with the career that
''' FrmImmissioneRuolo stores.
''' </summary>
<Collection("Programma")>
Public Class CalcoloTests
    Implements IDisposable

    Private ReadOnly Base As MdiFrmBase = Pensioni_2024.My.MyProject.Forms.MdiFrmBase
    Private ReadOnly Anagrafe As FrmAnagrafe = Pensioni_2024.My.MyProject.Forms.FrmAnagrafe

    Public Sub New()
        Base.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Riga As DataRow In DsArcPensDip.ServiziRuolo.Select("CodiceLavoratore = 'NESSUNO'")
            Riga.Delete()
        Next
        DsArcPensDip.ServiziRuolo.AcceptChanges()
        For Each Riga As DataRow In DsArcPensDip.CompensiMensiliTotali.Select("CodiceLavoratore = 'NESSUNO'")
            Riga.Delete()
        Next
        DatiAnagrafe.OpzioneTuttoContributivo = False
        Rispondi(Sub() VBLeggeArchivi.CreaNuovoDipende())
        Base.Hide()
    End Sub

    ''' <summary>
    ''' Runs Azione; each modal window it opens is handed to the next of Dentro (message boxes
    ''' are answered Yes), and the texts of the message boxes are returned. A failure inside a
    ''' window, or a window that never opened, fails the caller.
    ''' </summary>
    Private Shared Function Rispondi(Azione As Action, ParamArray Dentro() As Action(Of Form)) As List(Of String)
        Dim Testi As New List(Of String)
        Dim Visti As New HashSet(Of Form)
        Dim Finestre As Integer = 0
        Dim Errore As Exception = Nothing
        Dim Orologio As New Timer With {.Interval = 100}
        AddHandler Orologio.Tick, Sub()
                                      Dim D As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(F) F.Modal AndAlso F.Visible)
                                      If D Is Nothing OrElse Visti.Contains(D) Then Return
                                      Visti.Add(D)
                                      Dim Campo As FieldInfo = D.GetType.GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                      If Campo IsNot Nothing Then
                                          Testi.Add(CStr(Campo.GetValue(D)))
                                          D.BeginInvoke(Sub() D.DialogResult = DialogResult.Yes)
                                      Else
                                          Finestre += 1
                                          Dim Azione1 As Action(Of Form) = If(Finestre <= Dentro.Length, Dentro(Finestre - 1), Nothing)
                                          D.BeginInvoke(Sub()
                                                            Try
                                                                If Azione1 IsNot Nothing Then Azione1(D)
                                                            Catch ex As Exception
                                                                Errore = ex
                                                            Finally
                                                                D.Close()
                                                            End Try
                                                        End Sub)
                                      End If
                                  End Sub
        Orologio.Start()
        Try
            Azione()
        Finally
            Orologio.Dispose()
        End Try
        If Errore IsNot Nothing Then Throw New Exception("Dentro una finestra", Errore)
        Assert.True(Finestre >= Dentro.Length, "Finestre aperte: " & Finestre)
        Return Testi
    End Function

    ''' <summary>
    ''' "File" → "Nuovo", the data typed into FrmAnagrafe (salary month: the one before the
    ''' pension), then the role career as FrmImmissioneRuolo stores it in ServiziRuolo.
    ''' </summary>
    Private Sub Inserisci(Nascita As String, Immissione As String, Mansione As Integer, AnnoPensione As Integer, Optional Anni95 As Integer = -1)
        Rispondi(Sub()
                     Base.mnuNuovo.PerformClick()
                     Digita(Anagrafe.TxtCognome, "Prova")
                     Tasti(Anagrafe.TxtSesso, "F"c)
                     Digita(Anagrafe.MtxtDataNascita, Nascita)
                     Digita(Anagrafe.MtxtDataImmissioneGiuridica, Immissione)
                     Digita(Anagrafe.CmbAnnoPensione, AnnoPensione.ToString)
                     Anagrafe.CmbMesePensione.Focus()
                     Anagrafe.CmbMesePensione.SelectedIndex = 8
                     Digita(Anagrafe.CmbAnnoStipendio, AnnoPensione.ToString)
                     Anagrafe.CmbMeseStipendio.Focus()
                     Anagrafe.CmbMeseStipendio.SelectedIndex = 7
                     Anagrafe.CmbTipoPensione.Focus()
                     Anagrafe.CmbTipoPensione.SelectedValue = "Vec"
                     Anagrafe.CmbMansione.Focus()
                     Anagrafe.CmbMansione.SelectedIndex = Anagrafe.CmbMansione.FindStringExact(CStr(DsArcPensDip.TabMansione.Select("CodiceMansione = " & Mansione)(0)("NomeMansione")))
                     Anagrafe.TxtCognome.Focus()
                 End Sub)
        Assert.Equal(Mansione, DatiAnagrafe.CodiceMansione(True))
        If Anni95 >= 0 Then
            Inquadra96(Mansione, Anni95)
            Return
        End If
        DatiAnagrafe.C_Carriera.TabellaCarriera = DsCarriera.CarrieraRuolo
        DatiAnagrafe.C_Carriera.DataConfermaInRuoloInserita(True) = DatiAnagrafe.C_Carriera.TrovaDataConfermaInRuoloPredefinita(Mansione)
        DatiAnagrafe.C_Carriera.CalcolaCarriera()
        For Each Riga As DataRow In DsCarriera.CarrieraRuolo.Select("CodiceMotivazione > 105  or CodiceMotivazione < 105 ")
            Dim Nuova As DataRow = DsArcPensDip.ServiziRuolo.NewRow()
            For Each Coppia As String() In {New String() {"CodiceLavoratore", "CodiceDipende"}, New String() {"DataInizio", "DataCorrente"}, New String() {"CodiceMansione", "MansioneStipendio"},
                                            New String() {"CodiceMotivazione", "CodiceMotivazione"}, New String() {"OrarioSvolto", "OreFatte"}, New String() {"AnnoClasseStipendio", "AnnoClasseStip"},
                                            New String() {"PosizioneStipendio", "ScattoStip"}, New String() {"ImportoAdPersonam", "AdPersonam"}, New String() {"NomeClasseStipendio", "NomeClasseStip"}}
                Nuova(Coppia(0)) = Riga(Coppia(1))
            Next
            Nuova("ImportoAggiuntivoPensione") = 0
            DsArcPensDip.ServiziRuolo.Rows.Add(Nuova)
        Next
    End Sub

    ''' <summary>
    ''' A career begun before 1983: the 1996 classification of ClsInquadramento96 from the legal years
    ''' and 3 months of service up to 1995, stored as FrmInquadramento96's "Inserisci" stores it (the
    ''' row of 1/1/1996 and the row of the next class change).
    ''' </summary>
    Private Shared Sub Inquadra96(Mansione As Integer, Anni95 As Integer)
        Dim Inquadro As New ClsInquadramento96 With {.CodiceMansione = Mansione, .AnniGiuridici = Anni95, .MesiGiuridici = 3, .AnniEconomici = 0, .MesiEconomici = 0}
        Assert.True(Inquadro.CalcolaInquadramento96())
        For Each Valori As Object() In {New Object() {#1/1/1996#, 110, Inquadro.AnnoClasse96Assegnata, Inquadro.NomeClasse96Assegnata, Inquadro.AdpersonaMensile},
                                        New Object() {Inquadro.DataProssimoCambio, 100, Inquadro.AnnoClasseSuccessivaAssegnata, Inquadro.NomeClasseSuccessivaAssegnata, 0}}
            Dim Nuova As DataRow = DsArcPensDip.ServiziRuolo.NewRow()
            Dim Nomi As String() = {"DataInizio", "CodiceMotivazione", "AnnoClasseStipendio", "NomeClasseStipendio", "ImportoAdPersonam"}
            For I As Integer = 0 To 4
                Nuova(Nomi(I)) = Valori(I)
            Next
            Nuova("CodiceLavoratore") = DatiAnagrafe.CodiceDipende
            Nuova("CodiceMansione") = Mansione
            Nuova("OrarioSvolto") = 18
            Nuova("PosizioneStipendio") = 0
            Nuova("ImportoAggiuntivoPensione") = 0
            DsArcPensDip.ServiziRuolo.Rows.Add(Nuova)
        Next
    End Sub

    ''' <summary>
    ''' "File" → "Calcola"; returns the messages it showed.
    ''' </summary>
    Private Function Calcola() As List(Of String)
        Return Rispondi(Sub() Base.MnuCalcola.PerformClick())
    End Function

    Private Shared Function Valore(Tabella As DataTable, Colonna As String) As Decimal
        Return CDec(Tabella.Rows(0)(Colonna))
    End Function

    <Fact>
    Public Sub Job21_22_Calcola_fills_salary_TFS_pension_and_the_results_panel()
        ' Hired 10/09/1985, leaving 31/08/2025: 39 years 11 months, 10 of them by 1995 (mixed).
        Inserisci("15/03/1958", "10/09/1985", 8, 2025)
        Assert.Empty(Calcola())

        ' The salary of August 2025 is the yearly amount of the summary at that date, by month.
        Dim Riepilogo As DataRow = DsRiepilogoStipendi.RiepilogoImportiStipendi.Select("DataCorrente <= #8/1/2025#", "DataCorrente DESC")(0)
        Assert.Equal(CDec(Riepilogo("Stipendio")) / 12, Valore(DsCalcoli.StipendioMese, "StipendioBase"))
        Assert.True(Valore(DsCalcoli.StipendioMese, "StipendioNetto") < Valore(DsCalcoli.StipendioMese, "TotaleImpStipendio"))

        Dim Pensione As DataRow = DsPensione.Pensione.Rows(0)
        Assert.Contains("Misto", CStr(Pensione("TipoCalcolo")))
        Assert.Equal(39, CInt(Pensione("AnniPensione")))
        Assert.Equal(11, CInt(Pensione("MesiPensione")))
        Assert.True(CAV_CalcoloPensione.ImpPensioneNettaMensile > 0)
        ' The quota B average weighs each earlier year once by its yearly point (1% a year).
        Dim Anno As DataRow = DsPensione.ImportiStipendiMedi.Select("Anno = 2000")(0)
        Assert.Equal(1.24, CDbl(Anno("StipendioRivalutato")) / CDbl(Anno("TotaleAnnoCon18")) / CDbl(Anno("CoefRivalutazione")), 3)

        ' Hired before 2001: TFS, no TFR; the total is the net TFS.
        Assert.Equal(1, DsResoconti.TFS.Rows.Count)
        Assert.Equal(0, DsResoconti.TFR.Rows.Count)
        Assert.Equal(Math.Round(Valore(DsResoconti.TFS, "ImportoNettoBuon"), 2), Math.Round(Valore(DsResoconti.TFS_TFR, "ImportoTotaleTFS_TFR_Netto"), 2))
        Assert.Equal("Aut. TFS 31/08/2025", Base.BarraStato.Panels("BpTFS_TFR").Text)
        ' No preruolo: all the TFS years are role years.
        Assert.Equal(Valore(DsResoconti.TFS, "AnniTFS"), Valore(DsResoconti.TFS, "AnniRuolo"))

        ' The four tabs of the results panel.
        Dim Resoconti As FrmResoconti = Pensioni_2024.My.MyProject.Forms.FrmResoconti
        Assert.Equal(DsCarriera.DatiCarriera.Rows.Count, Resoconti.GrdCarriera.Rows.Cast(Of DataGridViewRow).Count(Function(R) Not R.IsNewRow))
        Assert.Equal("39", Resoconti.EtiAnniPensione.Text)
        Assert.Equal("11", Resoconti.EtiMesiPensione.Text)
        Assert.Equal(Valore(DsResoconti.TFS_TFR, "ImportoTotaleTFS_TFR_Netto").ToString("N2"), Resoconti.EtiTFRTFSFinale.Text)
        Base.MnuBuonuscita.PerformClick()
        Assert.Equal(3, Resoconti.TabTabelle.SelectedIndex)

        ' "Ricostruzione carriera" → "Stipendi": a salary row of 1995 counts its function allowance in its total.
        Dim Paga95 As DataRow = Nothing
        Rispondi(Sub() Base.CmdRicostruzioneCarriera.PerformClick(),
                 Sub(F) CType(F, FrmImmissioneRuolo).CmdStipendiCarriera.PerformClick(),
                 Sub(F) Paga95 = CType(CType(F, FrmStipendiCarriera).GrdStipendiCarriera.DataSource, DataView).Cast(Of DataRowView).First(Function(R) CDate(R("DataCorrente")).Year = 1995).Row)
        Assert.True(CDec(Paga95("IndennitaFunzione")) > 0)
        Assert.Equal(CDbl(Paga95("IndennitaFunzione")), CDbl(Paga95("Totale")) - {"Stipendio", "Contingenza", "CompensoAggiuntivo", "ElementoPerequativo", "AdPersonam", "ImportoFisso", "Vacanza", "Aumento"}.Sum(Function(C) If(IsDBNull(Paga95(C)), 0, CDbl(Paga95(C)))), 0)

        ' One more year of service recomputes the useful data once: the percentage at cessation
        ' follows the one at the pension date.
        Dim Utili As ClsPensione_CalcoloDatiUtili = DatiAnagrafe.C_Pensione_CalcoliDatiUtili
        Utili.Anni(9) = 1
        Assert.Equal(Utili.DataPensionePerc, Utili.DataCessazionePerc)
    End Sub

    <Fact>
    Public Sub Job21_Rules_contributory_TFR_part_time_TuttoContributivo_and_no_service()
        ' Hired in 2001: contributory pension, TFR instead of TFS.
        Inserisci("20/06/1968", "01/09/2001", 2, 2032)
        Assert.Empty(Calcola())
        Assert.Contains("Contributivo", CStr(DsPensione.Pensione.Rows(0)("TipoCalcolo")))
        Assert.Equal(0, DsResoconti.TFS.Rows.Count)
        Assert.Equal(1, DsResoconti.TFR.Rows.Count)
        Assert.Equal(Math.Round(Valore(DsResoconti.TFR, "ImportoTFRNetto"), 2), Math.Round(Valore(DsResoconti.TFS_TFR, "ImportoTotaleTFS_TFR_Netto"), 2))
        ' The TFR tab shows the net after its taxes; with no earlier service the contributory
        ' start is the entry date.
        Assert.Equal(Valore(DsResoconti.TFR, "ImportoTFRNetto").ToString("N2"), Pensioni_2024.My.MyProject.Forms.FrmResoconti.EtiTfrNetto.Text)
        Assert.Equal(#9/1/2001#, DatiAnagrafe.DataInizioContributivo)
        ' The monthly TFR pay reads its dates from the summary rows found by code and date: the
        ' end of work (31/8/2032) is after the TFR start (1/9/2001).
        DsCalcoli.StipendiMensiliTFR.Clear()
        Assert.True(VBCalcoli.CalcolaStipendiMensiliperTFR())
        ' One row a month, the thirteenth included, from September 2001 to August 2032.
        Assert.Equal(5 + 30 * 13 + 8, DsCalcoli.StipendiMensiliTFR.Rows.Count)
        ' The summary row of the useful data holds the part-time years and months of this run
        ' (none without the option), as the object does.
        Assert.Equal({0, 0}, {CInt(DsCalcoli.DatiUtiliPensione.Rows(0)("PartTimeAnni")), CInt(DsCalcoli.DatiUtiliPensione.Rows(0)("PartTimeMesi"))})
        ' 42 years of other service by 62 (20/06/2030): each quota keeps its window.
        Dim Utili As ClsPensione_CalcoloDatiUtili = DatiAnagrafe.C_Pensione_CalcoliDatiUtili
        Dim Date62 As ClsDatePensionamento = DatiAnagrafe.C_DatePensionamento
        Utili.Anni(2) = 42
        Assert.True(Date62.RicalcolaDatePensione())
        ' No Quota 100 (2019-2021).
        Assert.Equal(Date62.DataErrata, Date62.DataPensioneQuota100)
        ' No Quota 102 (2022; 64 in 2032).
        Assert.Equal(Date62.DataErrata, Date62.DataPensioneQuota102)
        ' Quota 103 after 2023 only as the contributory one.
        Assert.Equal({Date62.DataErrata, #6/20/2030#}, {Date62.DataPensioneQuota103, Date62.DataPensioneQuota103_Contributivo})
        Utili.Anni(2) = 0
        ' Each month takes the summary row in force by date from the TFR start (April 2002: the
        ' euro row of 1/1/2002, not the lire one of 2001) and accrues 7.41% of its total in euro.
        Dim MeseTFR As Func(Of String, DataRow) = Function(Mese) DsCalcoli.StipendiMensiliTFR.Select(Mese)(0)
        Dim InVigore As Func(Of String, DataRow) = Function(Data) DsCalcoli.RiepilogoImportiStipendi.Select("DataCorrente <= #" & Data & "#", "DataCorrente DESC")(0)
        Assert.Equal(Math.Round(CDec(InVigore("4/1/2002")("Stipendio")) / 12, 2), Math.Round(CDec(MeseTFR("Anno = 2002 AND Mese = 4")("Stipendio")), 2))
        Assert.Equal(Math.Round(CDec(InVigore("9/1/2001")("Stipendio")) / 12, 2), Math.Round(CDec(MeseTFR("Anno = 2001 AND Mese = 9")("Stipendio")), 2))
        Assert.Equal(Math.Round(CDec(MeseTFR("Anno = 2001 AND Mese = 9")("Totale")) * 0.0741D, 2), Math.Round(CDec(MeseTFR("Anno = 2001 AND Mese = 9")("TfrLordo")), 2))
        ' Half time (18 of 36 hours) from 1/5/2002: half the pay, not a ratio rounded to 0.
        For Each Riga As DataRow In DsArcPensDip.ServiziRuolo.Select("CodiceLavoratore = 'NESSUNO' AND DataInizio > #9/1/2001#")
            Riga("OrarioSvolto") = 18
        Next
        Assert.Empty(Calcola())
        DsCalcoli.StipendiMensiliTFR.Clear()
        Assert.True(VBCalcoli.CalcolaStipendiMensiliperTFR())
        Assert.Equal(0.5, CDbl(InVigore("6/1/2002")("OreFatte")) / CDbl(InVigore("6/1/2002")("OreContratto")))
        Assert.Equal(Math.Round(CDec(InVigore("6/1/2002")("Stipendio")) / 24, 2), Math.Round(CDec(MeseTFR("Anno = 2002 AND Mese = 6")("Stipendio")), 2))

        ' Manager from 1/10/2010 with monthly pay for October to December 2010 only: the career
        ' row of 1/9/2017 takes the last pay before it (December, 3012 a month), not only the
        ' months up to September of each year, which found none and stopped the calculation.
        Inserisci("20/06/1968", "01/09/2001", 2, 2032)
        Dim Dirigente As DataRow = DsArcPensDip.ServiziRuolo.NewRow()
        Dirigente.ItemArray = DsArcPensDip.ServiziRuolo.Select("CodiceLavoratore = 'NESSUNO'")(0).ItemArray
        Dirigente("DataInizio") = #10/1/2010#
        Dirigente("CodiceMansione") = 13
        Dirigente("CodiceMotivazione") = 130
        DsArcPensDip.ServiziRuolo.Rows.Add(Dirigente)
        For Mese As Integer = 10 To 12
            Dim Compenso As DataRow = DsArcPensDip.CompensiMensiliTotali.NewRow()
            Compenso("CodiceLavoratore") = "NESSUNO"
            Compenso("Anno") = 2010
            Compenso("NumeroMese") = Mese
            Compenso("Stipendio") = 3000D + Mese
            DsArcPensDip.CompensiMensiliTotali.Rows.Add(Compenso)
        Next
        Assert.Empty(Calcola())
        Assert.Equal(3012D * 12, CDec(DsCalcoli.RiepilogoImportiStipendi.Select("DataCorrente = #9/1/2017#")(0)("Stipendio")))

        ' Hired in 1985, full time, then the same with the Tutto Contributivo option.
        Inserisci("15/03/1958", "10/09/1985", 8, 2025)
        Assert.Empty(Calcola())
        Dim PienoTempo As Decimal = Valore(DsCalcoli.StipendioMese, "StipendioBase")
        Dim Misto As Decimal = CAV_CalcoloPensione.ImpPensioneNettaMensile
        DatiAnagrafe.OpzioneTuttoContributivo = True
        Assert.Empty(Calcola())
        Assert.Contains("TUTTO Contributivo", CStr(DsPensione.Pensione.Rows(0)("TipoCalcolo")))
        Assert.True(CAV_CalcoloPensione.ImpPensioneNettaMensile < Misto)
        DatiAnagrafe.OpzioneTuttoContributivo = False

        ' 9 hours of 18 from the second year: half the salary, a share of 0.5 after the first year.
        For Each Riga As DataRow In DsArcPensDip.ServiziRuolo.Select("CodiceLavoratore = 'NESSUNO' AND DataInizio > #9/10/1985#")
            Riga("OrarioSvolto") = 9
        Next
        Assert.Empty(Calcola())
        Assert.Equal(PienoTempo / 2, Valore(DsCalcoli.StipendioMese, "StipendioBase"))
        Assert.Equal(0.5, CDbl(DsCalcoli.DatiOreGiorno.Select("DataInizio = #9/10/1986#")(0)("RapportoOreGiorno")))

        ' No service: refused with the program's message, nothing computed.
        For Each Riga As DataRow In DsArcPensDip.ServiziRuolo.Select("CodiceLavoratore = 'NESSUNO'")
            Riga.Delete()
        Next
        Assert.Equal({"La Carriera non è stata aggiornata, nessun calcolo effettuato"}, Calcola())
        Assert.Equal("Errore: mancano i dati relativi alla carrera", Base.BarraStato.Panels("BpMessaggio").Text)
        Assert.Equal(0, DsPensione.Pensione.Rows.Count)

        ' A birth date that is no date (31 February): refused with the program's message.
        Inserisci("31/02/1968", "01/09/2001", 2, 2032)
        Assert.Equal({"ERRORE: La data di nascita sembra errata - Impossibile fare i calcoli "}, Calcola())
    End Sub

    <Fact>
    Public Sub Job21_Rules_retributive_before_1978_and_the_TFS_regime()
        ' Hired 10/09/1977 (18 years 3 months by 1995): retributive, classified in 1996.
        Inserisci("12/05/1957", "10/09/1977", 8, 2022, 18)
        Assert.Empty(Calcola())
        Dim Pensione As DataRow = DsPensione.Pensione.Rows(0)
        Assert.Equal("Calcolo effettuato con il metodo Retributivo - Anni utili alla pensione nel 95 = 18", CStr(Pensione("TipoCalcolo")))
        Assert.Equal({44, 11}, {CInt(Pensione("AnniPensione")), CInt(Pensione("MesiPensione"))})
        ' 15 years 4 months by 1992: 35% + 1.8% x 4/12; 34 years 3 months by 2011: 35% + 1.8% x 19.25.
        Assert.Equal(35.6, Math.Round(CDbl(Pensione("PercentualeQuotaA")), 2))
        Assert.Equal(Math.Round(69.65 - 35.6, 2), Math.Round(CDbl(Pensione("PercentualeQuotaB")), 2))
        Assert.Equal(#12/31/2011#, CDate(DsCalcoli.DatiOreGiorno.Rows(0)("DataFine")))
        Assert.Equal({1, 0}, {DsResoconti.TFS.Rows.Count, DsResoconti.TFR.Rows.Count})
        ' 38 years 3 months at the end of 2015: the 35 years 11 months 16 days of the women's
        ' option were reached in 2013, two years back, not in 2015.
        Assert.Equal(#8/25/2013#, CDate(Pensioni_2024.My.MyProject.Forms.FrmResoconti.EtiData35AnniOpzioneDonna.Text))
        ' Other service above 38 years at 64 (12/05/2021): the Quota 102 date moves to the start
        ' of its 2022 window.
        DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Anni(2) = 39
        Assert.True(DatiAnagrafe.C_DatePensionamento.RicalcolaDatePensione())
        Assert.Equal(#1/1/2022#, DatiAnagrafe.C_DatePensionamento.DataPensioneQuota102)
        DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Anni(2) = 0
        ' A seniority pension in 1997 with 34 years at 50, short of the age for the reduction
        ' by 35: the reduction is the one against 37 years, 2 x 3 - 1 = 5.
        DatiAnagrafe.CodiceTipoPensione = "Anz"
        Assert.Equal(5, VBCalcoliPensione.PercRid(34 * 12, 50, #9/1/1997#, 0))
        Assert.Equal("Anzianità - Detrazioni fatte con riferimento a 37 anni 4p", CStr(DsPensione.Pensione.Rows(0)("TipoPensione")))
        DatiAnagrafe.CodiceTipoPensione = "Vec"

        ' "Tipo Buonuscita" -> "Tutto TFS": a 2001 hire gets the TFS instead of the TFR.
        Inserisci("20/06/1968", "01/09/2001", 2, 2032)
        Base.MnuTuttoTFS.PerformClick()
        Assert.Empty(Calcola())
        Assert.Equal({1, 0}, {DsResoconti.TFS.Rows.Count, DsResoconti.TFR.Rows.Count})
        Assert.Equal("Solo TFS ", Base.BarraStato.Panels("BpTFS_TFR").Text)
        ' "TFR" from 01/01/2010: the TFS up to the day before and the TFR from it; the total is both nets.
        Rispondi(Sub() Base.MnuDataTFS_TFR.PerformClick(), Sub(F)
                                                               CType(F, FrmSceltaData).MDataScelta.Text = "01/01/2010"
                                                               CType(F, FrmSceltaData).CmdInserisci.PerformClick()
                                                           End Sub)
        Assert.Empty(Calcola())
        Assert.Equal({1, 1}, {DsResoconti.TFS.Rows.Count, DsResoconti.TFR.Rows.Count})
        Assert.Equal(Valore(DsResoconti.TFS, "ImportoNettoBuon") + Valore(DsResoconti.TFR, "ImportoTFRNetto"), Valore(DsResoconti.TFS_TFR, "ImportoTotaleTFS_TFR_Netto"))
        DatiAnagrafe.C_DateTFS_TFR.DataInizioTFR_Fornita = DatiAnagrafe.DataErrata
        Base.MnuAutomaticoTFS_TFR.PerformClick()
        Assert.Equal("AUT", DatiAnagrafe.C_DateTFS_TFR.CodiceTipoCalcoloTFS_TFR)
    End Sub

    <Fact>
    Public Sub Job42_43_Forecast_and_comparison_by_year()
        Inserisci("15/03/1958", "10/09/1985", 8, 2025)
        Assert.Empty(Calcola())
        Dim Pensione As String = CAV_CalcoloPensione.ImpPensioneNettaMensile.ToString("N2")
        Dim Griglia As DataGridView = Nothing
        Dim Righe As New List(Of DataRow)
        Dim Mostrate As Integer = 0
        Dim Leggi As Action(Of Form) = Sub(F)
                                           CType(F.Controls.Find("CmdCalcola", True)(0), Button).PerformClick()
                                           Griglia = CType(F.Controls.Find("GrdDatiFuturi", True)(0), DataGridView)
                                           Righe = CType(Griglia.DataSource, DataTable).Rows.Cast(Of DataRow).ToList
                                           Mostrate = Griglia.Rows.Cast(Of DataGridViewRow).Count(Function(R) Not R.IsNewRow)
                                       End Sub

        ' Forecast: one row a year from 2025, the first one being the pension just computed.
        Assert.Empty(Rispondi(Sub() Base.MnuPrevisione.PerformClick(), Leggi))
        Assert.True(Righe.Count > 1)
        Assert.Equal(Righe.Count, Mostrate)
        Assert.Equal(2025, CInt(Righe(0)("AnnoPensione")))
        Assert.Equal(Pensione, CStr(Righe(0)("ImpPensione")))
        Assert.Equal(2026, CInt(Righe(1)("AnnoPensione")))
        Assert.True(CDec(Righe(1)("ImpPensione")) > CDec(Righe(0)("ImpPensione")))
        ' The employee's dates are put back afterwards.
        Assert.Equal(2025, DatiAnagrafe.AnnoCalcoloStipendio)
        Assert.Equal(8, DatiAnagrafe.MeseCalcoloStipendio)
        Assert.Equal(2025, DatiAnagrafe.AnnoPensione(True))

        ' Comparison: the mixed pension against the fully contributory one, lower here.
        Assert.Empty(Rispondi(Sub() Base.CmdConfronta.PerformClick(), Leggi))
        Assert.Equal(Pensione, CStr(Righe(0)("ImpPensione")))
        Assert.True(CDec(Righe(0)("ImpPensioneTuttoContributivo")) < CDec(Righe(0)("ImpPensione")))
        Assert.False(DatiAnagrafe.OpzioneTuttoContributivo)
        Assert.Equal(2025, DatiAnagrafe.AnnoCalcoloStipendio)

        ' Too few years for a pension in June 2032: the forecast stops on its error, and the
        ' pension month is put back all the same.
        Inserisci("20/06/1990", "01/09/2015", 2, 2032)
        Anagrafe.CmbMesePensione.Focus()
        Anagrafe.CmbMesePensione.SelectedIndex = 5
        Anagrafe.TxtCognome.Focus()
        Calcola()
        Rispondi(Sub() Base.MnuPrevisione.PerformClick(), Leggi)
        Assert.Equal(6, DatiAnagrafe.MesePensione(True))
    End Sub

    <Fact>
    Public Sub Job44_53_Views_of_the_Quadri_menu()
        Inserisci("15/03/1958", "10/09/1985", 8, 2025)
        Assert.Empty(Calcola())
        Dim Visti As New Dictionary(Of String, Form)
        Dim Griglia As Func(Of Form, String, DataGridView) = Function(F, Nome) CType(F.Controls.Find(Nome, True)(0), DataGridView)
        Dim Testo As Func(Of Form, String, String) = Function(F, Nome) F.Controls.Find(Nome, True)(0).Text
        Dim Righe As Func(Of DataGridView, Integer) = Function(G) G.Rows.Cast(Of DataGridViewRow).Count(Function(R) Not R.IsNewRow)

        ' 44: the career summary, one row per change of pay.
        Rispondi(Sub() Base.MnuRiepilogoStipendi.PerformClick(),
                 Sub(F) Assert.Equal(DsCalcoli.RiepilogoImportiStipendi.Rows.Count, Righe(Griglia(F, "GrdRiepilogoStipendi"))))
        ' 45: the thirteen monthly payments of 2024 (December's tredicesima included). "Stampa"
        ' prints every month once, 54 a page: a page hands the 55th on to the next one.
        Dim Pagine As Integer
        Assert.Empty(Rispondi(Sub() Base.MnuRiepilogoStipendiMensili.PerformClick(),
                 Sub(F)
                     Dim G As DataGridView = Griglia(F, "GrdStipendiMensili")
                     Assert.Equal(DsRiepilogoStipendi.ImportiStipendiMensili.Rows.Count, Righe(G))
                     CType(F, FrmRiepilogoStipendiMensili).ToolStripFiltraDateStipendi.Text = "2024"
                     Assert.Equal(13, Righe(G))
                     CType(F, FrmRiepilogoStipendiMensili).CmdStampa.PerformClick()
                 End Sub,
                 Sub(P)
                     Dim Anteprima As New Printing.PreviewPrintController
                     CType(P, PrintPreviewDialog).Document.PrintController = Anteprima
                     CType(P, PrintPreviewDialog).Document.Print()
                     Pagine = Anteprima.GetPreviewPageInfo().Length
                 End Sub))
        Assert.Equal(CInt(Math.Ceiling(DsRiepilogoStipendi.ImportiStipendiMensili.Rows.Count / 54)), Pagine)
        Dim Riga As Integer = 0
        Assert.True(VBStampaReport.StampaCorpoDatiTabelle(New TipoDatiStampa(0, 1) {}, DsRiepilogoStipendi.ImportiStipendiMensili, Riga, 54, Nothing))
        Assert.Equal(54, Riga)
        ' 46: the yearly totals ("Ruolo"); the year filter leaves the one row of 2024.
        Rispondi(Sub() Base.MnuRiepilogoStipendiAnnuali.PerformClick(),
                 Sub(F)
                     Dim G As DataGridView = Griglia(F, "GrdStipendiPerAnno")
                     Assert.Equal(DsRiepilogoStipendi.ImportiStipendiPerAnno.Rows.Count, Righe(G))
                     CType(F, FrmRiepilogoStipendiPerAnno).ToolStripFiltraDateStipendi.Text = "2024"
                     Assert.Equal(1, Righe(G))
                     Assert.Same(DsRiepilogoStipendi.ImportiStipendiPerAnno.Select("Anno = 2024")(0), CType(G.Rows(0).DataBoundItem, DataRowView).Row)
                 End Sub)
        ' 48: the contributory capital from 1996 to 2025, 30 years; the ISTAT indices of the average
        ' from 1993 (1993's mean 104.2) to 2025, beside the revalued ones. It opens on the average
        ' salary, shown.
        Rispondi(Sub() Base.MnuRiepilogoPensione.PerformClick(),
                 Sub(F)
                     Dim Schede As TabControl = CType(F, FrmRiepilogoPensione).TabPensione
                     Assert.Equal({"TbStipendioMedio", "True"}, {Schede.SelectedTab.Name, Schede.SelectedTab.Visible.ToString})
                     Assert.Equal(30, Righe(Griglia(F, "GrdMontanteContributivo")))
                     Dim Istat As DataGridView = Griglia(F, "GrdIndiciIstat")
                     Assert.Equal({33, 33}, {Righe(Istat), Righe(Griglia(F, "GrdIndiciIstatRivalutato"))})
                     Assert.Equal({"1993", "104,2000"}, {Istat.Rows(0).Cells(0).FormattedValue, Istat.Rows(0).Cells(1).FormattedValue})
                 End Sub)
        ' 49: role service up to 1995, 10 years 3 months 21 days, full time.
        Rispondi(Sub() Base.MnuRiepilogoGiorniOre.PerformClick(),
                 Sub(F)
                     Assert.Equal({"10", "3", "21", "100"}, {"EtiAnniRuolo", "EtiMesiRuolo", "EtiGiorniRuolo", "EtiPercentuale"}.Select(Function(N) Testo(F, N)).ToArray)
                 End Sub)
        ' 50: the TFR summary binds the TFR tables (empty for a TFS employee).
        Rispondi(Sub() Base.MnuRiepilogoTFR.PerformClick(),
                 Sub(F) Assert.Same(DsResoconti.CalcoloTFR, Griglia(F, "GrdDatiTFR").DataSource))
        ' 51: the yearly amounts sheet.
        Rispondi(Sub() Base.MnuPensioneTipoInpdap.PerformClick(),
                 Sub(F)
                     Assert.Equal({"39", "11", "31/08/2025", "31/12/1995"}, {"EtiAnniPensioneCessazione", "EtiMesiPensioneCessazione", "EtiDataCessazione", "EtiDataFineRetributivo"}.Select(Function(N) Testo(F, N)).ToArray)
                     Assert.Equal(CAV_CalcoloPensione.ImpPensioneNettaMensile.ToString("N2"), Testo(F, "EtiPensioneFinaleAnno"))
                 End Sub)
        ' 52: births from 1950 to 1987; born 1/1/1950: 799 months (2016's requirement) for a man,
        ' 732 (2011's) for a woman; born 1/3/1958: 804 months (2025's). Opened twice: the same 13
        ' columns. For either sex (a click on the status bar switches) each date is later than the
        ' one of the month of birth before; born 1/12/1959, 804 months are met on 1/12/2026, still in
        ' 2026; born 1/3/1972 and 1/4/1972, 68 years (816 months) in 2040, asked from 2027 as past
        ' the table's end.
        For Each Volta As Integer In {1, 2}
            Rispondi(Sub() Base.MnuDatePensioneVecchiaia.PerformClick(),
                     Sub(F)
                         Dim G As DataGridView = Griglia(F, "GrdDateNascita")
                         Dim Barra As StatusBar = CType(F, FrmDatePensionamento).BarraStato
                         Dim Sessi As New List(Of String)
                         For Each Sesso As Integer In {1, 2}
                             Sessi.Add(Barra.Panels("Sesso").Text)
                             Assert.Equal({38, 13}, {Righe(G), G.Columns.Count})
                             Dim Pensioni As List(Of Date) = (From R In G.Rows.Cast(Of DataGridViewRow) From M In Enumerable.Range(1, 12) Select CDate(R.Cells(M).Value)).ToList
                             Assert.Equal(38 * 12 - 1, Pensioni.Zip(Pensioni.Skip(1), Function(A, B) A < B).Count(Function(Sale) Sale))
                             Assert.Equal({If(Sessi.Last = "M", "01/08/2016", "01/01/2011"), "01/03/2025", "01/12/2026", "01/03/2040", "01/04/2040"},
                                          {G.Rows(0).Cells("Gennaio").FormattedValue, G.Rows(8).Cells("Marzo").FormattedValue, G.Rows(9).Cells("Dicembre").FormattedValue,
                                           G.Rows(22).Cells("Marzo").FormattedValue, G.Rows(22).Cells("Aprile").FormattedValue})
                             GetType(StatusBar).GetMethod("OnPanelClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Barra, {New StatusBarPanelClickEventArgs(Barra.Panels("Sesso"), MouseButtons.Left, 1, 0, 0)})
                         Next
                         Assert.Equal({"F", "M"}, Sessi.OrderBy(Function(S) S).ToArray)
                     End Sub)
        Next
        ' 53: the data viewer (modeless).
        Base.CmdVaria.PerformClick()
        Dim Varia As FrmVaria = Pensioni_2024.My.MyProject.Forms.FrmVaria
        Assert.True(Varia.Visible)
        Varia.Close()

        ' Without a pension the sheet of job 51 is refused.
        DsPensione.Pensione.Clear()
        Assert.Equal({"Effettuare prima il calcolo della pensione"}, Rispondi(Sub() Base.MnuPensioneTipoInpdap.PerformClick()))

        ' 48 for a contributory employee hired in 2001: no average salary, so it opens on the
        ' contributory capital, shown.
        Inserisci("20/06/1968", "01/09/2001", 2, 2032)
        Assert.Empty(Calcola())
        Rispondi(Sub() Base.MnuRiepilogoPensione.PerformClick(),
                 Sub(F)
                     Dim Schede As TabControl = CType(F, FrmRiepilogoPensione).TabPensione
                     Assert.Equal({"TbMontanteContributivo", "True"}, {Schede.SelectedTab.Name, Schede.SelectedTab.Visible.ToString})
                     Assert.Equal(Righe(Griglia(F, "GrdMontanteContributivo")), DsPensione.MontanteContributivo.Rows.Count)
                 End Sub)
    End Sub

End Class
