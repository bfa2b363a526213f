Imports System.Reflection
Imports Xunit
Imports Pensioni_2024

''' <summary>
''' Jobs 14 to 20: the personal data typed into FrmAnagrafe, the computed-data panel, the status
''' bar, the option switches, the work sector, the TFS/TFR regime and the region. The controls are
''' driven as a user does: the handlers act only on the control that has the focus, so each
''' control gets the focus in the shown main window before its text or selection changes.
''' </summary>
<Collection("Programma Anagrafe")>
Public Class AnagrafeTests
    Implements IDisposable

    Private ReadOnly Base As MdiFrmBase = Pensioni_2024.My.MyProject.Forms.MdiFrmBase
    Private ReadOnly Anagrafe As FrmAnagrafe = Pensioni_2024.My.MyProject.Forms.FrmAnagrafe
    Private ReadOnly Messaggi As New List(Of String)

    Public Sub New()
        Base.Show()
        Base.Activate()
        Attendi()
        Base.mnuNuovo.PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Base.mnuNuovo.PerformClick()
        Base.Hide()
    End Sub

    Private Shared Sub Attendi()
        For i As Integer = 1 To 5
            Application.DoEvents()
        Next
    End Sub

    Private Shared Sub Scrivi(Controllo As Control, Testo As String)
        Controllo.Focus()
        Attendi()
        Assert.True(Controllo.Focused, Controllo.Name)
        Controllo.Text = Testo
        Attendi()
    End Sub

    Private Shared Sub Scegli(Lista As ComboBox, Indice As Integer)
        Lista.Focus()
        Attendi()
        Lista.SelectedIndex = Indice
        Attendi()
    End Sub

    Private Shared Sub Clicca(Casella As ButtonBase)
        Casella.Focus()
        Attendi()
        Dim Scelta As CheckBox = TryCast(Casella, CheckBox)
        If Scelta Is Nothing Then DirectCast(Casella, RadioButton).Checked = True Else Scelta.Checked = Not Scelta.Checked
        Attendi()
    End Sub

    ''' <summary>Once a modal form of type T, named like Nome, is shown, Azione answers it.</summary>
    Private Shared Sub AlDialogo(Of T As Form)(Azione As Action(Of T), Optional Nome As String = "")
        Dim Orologio As New Timer With {.Interval = 100}
        AddHandler Orologio.Tick, Sub()
                                      Dim Dialogo As T = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(F) F.Visible AndAlso F.Modal AndAlso F.GetType.Name.Contains(Nome))
                                      If Dialogo Is Nothing Then Return
                                      Orologio.Stop()
                                      Azione(Dialogo)
                                  End Sub
        Orologio.Start()
    End Sub

    ''' <summary>Answers the next message box with the button whose text starts with Risposta.</summary>
    Private Sub Rispondi(Risposta As String)
        AlDialogo(Of Form)(Sub(Box)
                               Messaggi.Add(Box.Text)
                               Dim Pulsanti As New List(Of Button)
                               Dim Cerca As Action(Of Control) = Nothing
                               Cerca = Sub(Contenitore)
                                           Pulsanti.AddRange(Contenitore.Controls.OfType(Of Button))
                                           For Each Figlio As Control In Contenitore.Controls
                                               Cerca(Figlio)
                                           Next
                                       End Sub
                               Cerca(Box)
                               Pulsanti.First(Function(P) P.Text.Replace("&", "").StartsWith(Risposta, StringComparison.OrdinalIgnoreCase)).PerformClick()
                           End Sub, "MessageBox")
    End Sub

    ''' <summary>ROSSI MARIO, hired in 1985, as typed into the form.</summary>
    Private Sub ScriviRossi()
        Scrivi(Anagrafe.TxtCognome, "ROSSI")
        Scrivi(Anagrafe.TxtNome, "MARIO")
        Scrivi(Anagrafe.MtxtDataNascita, "12/05/1960")
        Scrivi(Anagrafe.MtxtDataImmissioneGiuridica, "01/09/1985")
        Scrivi(Anagrafe.MtxtDataImmissioneEconomica, "10/09/1985")
        Scegli(Anagrafe.CmbMesePensione, 8)
        Scegli(Anagrafe.CmbAnnoPensione, Anagrafe.CmbAnnoPensione.Items.IndexOf("2028"))
    End Sub

    Private Function Pannello(Nome As String) As String
        Return Base.BarraStato.Panels(Nome).Text
    End Function

    <Fact>
    Public Sub Job14_Job16_Typed_data_reach_DatiAnagrafe_the_career_and_the_status_bar()
        ScriviRossi()
        Tasti(Anagrafe.TxtSesso, "f"c)
        Assert.Equal("F", DatiAnagrafe.Sesso)
        ' Any other key flips the sex back.
        Tasti(Anagrafe.TxtSesso, "x"c)
        Scegli(Anagrafe.CmbConiuge, 0)
        Scrivi(Anagrafe.TxtFigliMin3, "1")
        Scrivi(Anagrafe.TxtFigliMag3, "2")
        Scrivi(Anagrafe.TxtAltriFam, "3")
        Dim Primaria As Integer = Anagrafe.CmbMansione.Items.Cast(Of DataRowView).ToList.FindIndex(Function(R) CInt(R("CodiceMansione")) = 5)
        Scegli(Anagrafe.CmbMansione, Primaria)
        Scegli(Anagrafe.CmbMeseStipendio, 5)
        Scegli(Anagrafe.CmbAnnoStipendio, Anagrafe.CmbAnnoStipendio.Items.IndexOf("2028"))
        Anagrafe.CmbTipoPensione.Focus()
        Attendi()
        Anagrafe.CmbTipoPensione.SelectedValue = "Vec"

        With DatiAnagrafe
            Assert.Equal("ROSSI", .Cognome)
            Assert.Equal("MARIO", .Nome)
            Assert.Equal("M", .Sesso)
            Assert.Equal(#5/12/1960#, .DataNascita)
            Assert.Equal({0, 1, 2, 3}, {.DatoConiuge, .NumeroFigliMin3, .NumeroFigliMag3, .NumeroAltriFam})
            Assert.Equal(#9/1/1985#, .DataImmissioneGiuridica)
            Assert.Equal(#9/10/1985#, .DataImmissioneEconomica)
            Assert.Equal(#9/1/2028#, .DataPensione)
            Assert.Equal(#8/31/2028#, .DataCessazioneLavoro)
            Assert.Equal(#6/1/2028#, .DataCalcoloStipendio)
            Assert.Equal("Vec", .CodiceTipoPensione)
            Assert.Equal(5, .CodiceMansione)
            Assert.Equal("Docente scuola primaria", .NomeMansione)
            ' The career holds the job and the economic date.
            Assert.Equal(5, .C_Carriera.CodiceMansione(True))
            Assert.Equal(#9/10/1985#, CDate(.C_Carriera.DataImmissioneEconomica(True)))
        End With
        ' Old age for a man: the first year whose 31 December is at least the required months
        ' after birth; 2028 asks 816 months (68 years), 823 have passed: 12/05/1960 + 68 years.
        Assert.Equal("V - 12/05/2028", Pannello("BpDataPensioneVecchiaia"))
        ' Hired before 2001: TFS up to the end of service.
        Assert.Equal("Aut. TFS 31/08/2028", Pannello("BpTFS_TFR"))
        Assert.Equal("NESSUNO", Base.BarraStato.Panels(2).Text)
        ' Reloading the form shows the stored job in the list.
        Anagrafe.AggiornaControlli()
        Assert.Equal(CObj(CShort(5)), Anagrafe.CmbMansione.SelectedValue)
    End Sub

    <Fact>
    Public Sub Job14_Mistakes_in_the_dates_are_refused_and_shown()
        Scrivi(Anagrafe.TxtCognome, "BIANCHI")
        ' A birth date in the future is not taken, and leaving the box shows the error.
        Scrivi(Anagrafe.MtxtDataNascita, "03/02/2099")
        Assert.Equal(DatiAnagrafe.DataErrata, DatiAnagrafe.DataNascita)
        Scrivi(Anagrafe.TxtNome, "ANNA")
        Assert.Equal(Color.Red, Anagrafe.MtxtDataNascita.BackColor)
        Assert.Equal("L'anno sembra errato", Pannello("BpMessaggio"))
        Scrivi(Anagrafe.MtxtDataNascita, "03/02/1968")
        Assert.Equal(#2/3/1968#, DatiAnagrafe.DataNascita)
        ' An entry date in the future: refused with a message once fully typed.
        Rispondi("OK")
        Scrivi(Anagrafe.MtxtDataImmissioneGiuridica, "01/09/2099")
        Assert.Equal("Attenzione", Assert.Single(Messaggi))
        Assert.Equal(DatiAnagrafe.DataErrata, DatiAnagrafe.DataImmissioneGiuridica)
        Assert.Equal("Dati Anagrafe: Le date di immissione, guiridica ed sconomica, sono entrambe errate", DatiAnagrafe.DatoErrore)
        ' An economic date before the legal one pulls the legal date back to it.
        Scrivi(Anagrafe.MtxtDataImmissioneGiuridica, "01/09/2001")
        Scrivi(Anagrafe.MtxtDataImmissioneEconomica, "01/06/2001")
        Assert.Equal(#6/1/2001#, DatiAnagrafe.DataImmissioneGiuridica)
        Assert.Equal("01/06/2001", Anagrafe.MtxtDataImmissioneGiuridica.Text)
        ' Old age for a woman born 03/02/1968: 2036 is the first year that reaches the 816 months
        ' (68 years) asked from 2027.
        Tasti(Anagrafe.TxtSesso, "F"c)
        Assert.Equal("V - 03/02/2036", Pannello("BpDataPensioneVecchiaia"))
    End Sub

    <Fact>
    Public Sub Job15_The_panel_shows_the_computed_data()
        ScriviRossi()
        Dim Tabella As FrmTabellaSup = Pensioni_2024.My.MyProject.Forms.FrmTabellaSup
        ' Service from 10/09/1985: 43 years 3 months 22 days to 31/12/2028, 7 y 3 m 22 d to the end
        ' of 1992 and 10 y 3 m 22 d to the end of 1995, the days over 15 making a month.
        Assert.Equal({"43", "3"}, {Tabella.EtiAnniPensioneFineAnno.Text, Tabella.EtiMesiPensioneFineAnno.Text})
        Assert.Equal({"7", "4"}, {Tabella.EtiAnniPensione92.Text, Tabella.EtiMesiPensione92.Text})
        Assert.Equal({"10", "4"}, {Tabella.EtiAnniPensione95.Text, Tabella.EtiMesiPensione95.Text})
        ' Born 12/05/1960: 68 years 7 months at the end of 2028. Under 18 years by 1995: mixed.
        Assert.Equal({"68", "7"}, {Tabella.EtiEtaAnniPensione.Text, Tabella.EtiEtaMesiPensione.Text})
        Assert.Equal("M", Tabella.EtiTipoPensione.Text)
        Assert.Equal(#1/1/1996#, CDate(Tabella.EtiDataContributivo.Text))
        Assert.Equal(#8/31/2028#, CDate(Tabella.EtiDataCessazioneAttività.Text))
    End Sub

    <Fact>
    Public Sub Job17_The_option_switches_set_their_flags()
        Scrivi(Anagrafe.MtxtDataNascita, "03/02/1968")
        Scrivi(Anagrafe.MtxtDataImmissioneGiuridica, "01/09/2001")
        Dim Figli As Integer = DatiAnagrafe.C_DatePensionamento.NumeroFigliOpzioneDonna2023
        Dim Eta As String = ""
        AlDialogo(Of FrmOpzioneTuttoContributivo)(Sub(Opzione)
                                                      Opzione.Opz_UN_Figlio.Checked = True
                                                      Opzione.Opz_UN_Figlio.PerformClick()
                                                      Eta = Opzione.EtiEtaOpzioneDonna2023.Text & " " & Opzione.EtiDataEta.Text
                                                      Opzione.CmdChiudi.PerformClick()
                                                  End Sub)
        Clicca(Base.CKTuttoContributivo)
        ' One child: 59 years.
        Assert.Equal("59 03/02/2027", Eta)
        Assert.Equal(1, DatiAnagrafe.C_DatePensionamento.NumeroFigliOpzioneDonna2023)
        DatiAnagrafe.C_DatePensionamento.NumeroFigliOpzioneDonna2023 = Figli
        Assert.True(DatiAnagrafe.OpzioneTuttoContributivo)
        Assert.Equal(#9/1/2001#, DatiAnagrafe.DataInizioContributivo)
        ' Quota 103 clears the all-contributory option.
        Clicca(Base.CkQuota103)
        Assert.True(DatiAnagrafe.OpzioneQuota103)
        Assert.False(DatiAnagrafe.OpzioneTuttoContributivo)
        Assert.False(Base.CKTuttoContributivo.Checked)
        Clicca(Base.CkQuota103)
        Assert.False(DatiAnagrafe.OpzioneQuota103)
        Dim Emolumenti As Boolean = Base.CkEmolumenti.Checked
        Clicca(Base.CkEmolumenti)
        Assert.Equal(Not Emolumenti, DatiAnagrafe.FlagUsaEmolumenti)
        ' Either way the input buttons stay as they were.
        Assert.True(Base.CmdUtiliPensione.Enabled)
        Clicca(Base.CkEmolumenti)
        Assert.Equal(Emolumenti, DatiAnagrafe.FlagUsaEmolumenti)
        Assert.True(Base.CmdUtiliPensione.Enabled)
        Clicca(Base.Ck18_100)
        Assert.False(DatiAnagrafe.Flag18_Contributivo)
        Clicca(Base.Ck18_100)
        Assert.True(DatiAnagrafe.Flag18_Contributivo)
        ' Solo Stipendi: both, then emolumenti only, then stipendi only.
        Dim Giro As New List(Of String)
        For i As Integer = 1 To 3
            Base.CmdEmolStipendi.PerformClick()
            Giro.Add(Base.CmdEmolStipendi.Text & " " & Base.CmdUtiliStipendi.Enabled & " " & Base.CmdEmolumenti.Enabled)
        Next
        Assert.Equal({"Emolumenti e Stipendi True True", "Solo Emolumenti False True", "Solo Stipendi True False"}, Giro)
    End Sub

    <Fact>
    Public Sub Job18_Switching_the_sector_starts_a_new_record_with_the_sector_job()
        Dim Prova As Boolean = VbAvvioPensione.FlagProva
        Dim CambiaSettore As MethodInfo = GetType(MdiFrmBase).GetMethod("CambiaSettore", BindingFlags.Instance Or BindingFlags.NonPublic)
        Try
            Assert.Equal("Scuola", VbAvvioPensione.FlagSettoreLavoro)
            ScriviRossi()
            ' "Tipo" -> "ALTRO SETTORE"; the unsaved record is not kept.
            Rispondi("N")
            CambiaSettore.Invoke(Base, {"Pubblico"})
            Assert.Equal("Attenzione", Assert.Single(Messaggi))
            Assert.Equal("", DatiAnagrafe.Cognome)
            Assert.Equal("Pubblico", VbAvvioPensione.FlagSettoreLavoro)
            Assert.False(Base.TlpScuola.Visible)
            Assert.True(Base.TlpAltraAmministrazione.Visible)
            Assert.True(Base.CkSettorePubblico.Checked)
            Assert.Equal(14, DatiAnagrafe.CodiceMansione)
            Assert.True(DatiAnagrafe.FlagUsaEmolumenti)
            Clicca(Base.CkSettorePrivato)
            Assert.Equal(31, DatiAnagrafe.CodiceMansione)
            Assert.Equal("Settore Privato", DatiAnagrafe.NomeMansione)
            ' "Dip. Scuola": back to the school panel with the job of the list.
            Base.CmdSettoreScuola.PerformClick()
            Assert.Equal("Scuola", VbAvvioPensione.FlagSettoreLavoro)
            Assert.True(Base.TlpScuola.Visible)
            Assert.Equal(8, DatiAnagrafe.CodiceMansione)
            Assert.Equal(8, DatiAnagrafe.C_Carriera.CodiceMansione(True))
            ' Saving the unsaved record: it is stored under the code proposed from its name
            ' before the new record starts. ("Altro Settore" and the "Tipo" combo are disabled in
            ' this version, so the routine is called as they call it.)
            ScriviRossi()
            Rispondi("Y")
            CambiaSettore.Invoke(Base, {"Pubblico"})
            Assert.Equal("", DatiAnagrafe.Cognome)
            Assert.Equal("Pubblico", VbAvvioPensione.FlagSettoreLavoro)
            Dim Salvato As DataRow = DsArcPensDip.Tables("Anagrafe").Rows.Find("ROSSI01")
            Assert.Equal({"ROSSI", "MARIO"}, {Salvato("Cognome"), Salvato("Nome")})
            Assert.Equal(#5/12/1960#, CDate(Salvato("DataNascita")))
            Assert.Equal(Salvato.RowState, DataRowState.Unchanged)
            Base.CmdSettoreScuola.PerformClick()
        Finally
            VbAvvioPensione.FlagProva = Prova
            VBLeggeArchivi.CancellaDipende("ROSSI01")
            VbAvvioPensione.CancellaPensSET()
        End Try
    End Sub

    <Fact>
    Public Sub Job19_The_TFS_TFR_regime_reaches_the_status_bar()
        ScriviRossi()
        Base.MnuTuttoTFS.PerformClick()
        Assert.Equal("TFS", DatiAnagrafe.C_DateTFS_TFR.CodiceTipoCalcoloTFS_TFR)
        Assert.Equal("Solo TFS ", Pannello("BpTFS_TFR"))
        AlDialogo(Of FrmSceltaData)(Sub(Scelta)
                                        Scelta.MDataScelta.Text = "01/01/2010"
                                        Scelta.CmdInserisci.PerformClick()
                                        Scelta.CmdChiudi.PerformClick()
                                    End Sub)
        Base.MnuDataTFS_TFR.PerformClick()
        ' Closing the date dialog gives the main window back.
        Assert.True(Base.Enabled)
        With DatiAnagrafe.C_DateTFS_TFR
            Assert.Equal("TFR", .CodiceTipoCalcoloTFS_TFR)
            Assert.Equal(#1/1/2010#, .DataInizioTFR)
            Assert.Equal(#12/31/2009#, .DataCalcoloTFS)
            Assert.Equal(#8/31/2028#, .DataCalcoloTFR)
            Assert.Equal({False, False, True}, {Base.MnuAutomaticoTFS_TFR.Checked, Base.MnuTuttoTFS.Checked, Base.MnuDataTFS_TFR.Checked})
            .DataInizioTFR_Fornita = DatiAnagrafe.DataErrata
        End With
        Base.MnuAutomaticoTFS_TFR.PerformClick()
        Assert.Equal("AUT", DatiAnagrafe.C_DateTFS_TFR.CodiceTipoCalcoloTFS_TFR)
        Assert.Equal("Aut. TFS 31/08/2028", Pannello("BpTFS_TFR"))
    End Sub

    <Fact>
    Public Sub Job20_The_chosen_region_is_kept_and_written_to_PensSET()
        Dim Codice As String = VbAvvioPensione.CodiceRegione
        Dim Nome As String = VbAvvioPensione.NomeRegione
        Dim Scritto As String = ""
        Try
            AlDialogo(Of FrmScegliRegione)(Sub(Regioni)
                                               Regioni.LstRegione.SelectedValue = "12"
                                               Regioni.CmdScegli.PerformClick()
                                               Scritto = IO.File.ReadAllText(IO.Path.Combine(Application.StartupPath, "PensSET.dat"))
                                               Regioni.CmdChiudi.PerformClick()
                                           End Sub)
            Base.MnuRegione.PerformClick()
            Assert.Equal("12", VbAvvioPensione.CodiceRegione)
            Assert.Equal("Lazio", VbAvvioPensione.NomeRegione)
            Assert.Equal("Lazio", Anagrafe.EtiNomeRegione.Text)
            Assert.Contains("12" & Environment.NewLine & "Lazio" & Environment.NewLine, Scritto)
            ' Azzera clears the choice.
            AlDialogo(Of FrmScegliRegione)(Sub(Regioni)
                                               Regioni.CmdAzzera.PerformClick()
                                               Regioni.CmdChiudi.PerformClick()
                                           End Sub)
            Base.MnuRegione.PerformClick()
            Assert.Equal("", VbAvvioPensione.CodiceRegione)
            Assert.Equal("", Anagrafe.EtiNomeRegione.Text)
        Finally
            VbAvvioPensione.CodiceRegione = Codice
            VbAvvioPensione.NomeRegione = Nome
            Anagrafe.EtiNomeRegione.Text = Nome
            VbAvvioPensione.CancellaPensSET()
        End Try
    End Sub

End Class
