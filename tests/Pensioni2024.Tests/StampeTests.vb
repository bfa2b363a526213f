Imports System.Drawing.Printing
Imports System.Reflection
Imports Xunit
Imports Pensioni_2024

''' <summary>
''' Jobs 54-58 and 60-63: the "Stampa" menu's reports for an employee entered in FrmAnagrafe and
''' calculated with "Calcola", the results grid, the sample sheet, page setup and printer choice.
''' Each preview's pages are drawn again through a PreviewPrintController; what a page holds is
''' read from the arrays the report's own body routines fill.
''' </summary>
<Collection("Programma")>
Public Class StampeTests
    Implements IDisposable

    Private Const Registrazione As String = "Per la stampa è necessario  la registrazione"
    Private ReadOnly Base As MdiFrmBase = Pensioni_2024.My.MyProject.Forms.MdiFrmBase
    Private ReadOnly Anagrafe As FrmAnagrafe = Pensioni_2024.My.MyProject.Forms.FrmAnagrafe
    Private ReadOnly Griglia As DataGridView = Pensioni_2024.My.MyProject.Forms.FrmResoconti.GrdCarriera

    ''' <summary>
    ''' Rossi Mario, born 12/05/1959, a graduate upper-school teacher (mansione 8, 18 hours) since
    ''' 01/09/1998, retiring in September 2026, with two nine-month pre-service periods; calculated
    ''' on the pay of June 2024.
    ''' </summary>
    Public Sub New()
        Base.Show()
        Application.DoEvents()
        Rispondi(Sub()
                     Base.mnuNuovo.PerformClick()
                     Digita(Anagrafe.TxtCognome, "Rossi")
                     Digita(Anagrafe.TxtNome, "Mario")
                     Tasti(Anagrafe.TxtSesso, "M"c)
                     Digita(Anagrafe.MtxtDataNascita, "12/05/1959")
                     Digita(Anagrafe.MtxtDataImmissioneGiuridica, "01/09/1998")
                     Digita(Anagrafe.MtxtDataImmissioneEconomica, "01/09/1998")
                     Digita(Anagrafe.CmbAnnoStipendio, "2024")
                     Anagrafe.CmbMeseStipendio.Focus()
                     Anagrafe.CmbMeseStipendio.SelectedIndex = 5
                     Digita(Anagrafe.CmbAnnoPensione, "2026")
                     Anagrafe.CmbMesePensione.Focus()
                     Anagrafe.CmbMesePensione.SelectedIndex = 8
                     Anagrafe.CmbTipoPensione.Focus()
                     Anagrafe.CmbTipoPensione.SelectedValue = "Vec"
                 End Sub)
        Aggiungi("ServiziRuolo", "DataInizio", #9/1/1998#, "CodiceMotivazione", 101, "CodiceMansione", 8, "OrarioSvolto", 18, "PosizioneStipendio", 0, "AnnoClasseStipendio", 0)
        Preruolo(#9/1/1995#, 2)
        Assert.True(VBLeggeArchivi.SalvaDipende("NESSUNO", "", 0))
        Assert.Empty(Rispondi(Sub() Base.CmdCalcola.PerformClick()))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        VBLeggeArchivi.CancellaDipende("NESSUNO")
        VBLeggeArchivi.CreaNuovoDipende()
        Base.Hide()
    End Sub

    <Fact>
    Public Sub Job54_Preruolo_prints_the_periods_and_breaks_pages_where_the_rows_reach_the_foot()
        Dim Esito As Anteprima = Stampa(Base.MnuStampaSeriviziPreruolo)
        Assert.Contains("Rossi Mario", Esito.Nome)
        Assert.Contains("Servizi Preruolo", Esito.Nome)
        Assert.Equal(1, Esito.Pagine)
        Assert.Equal({Registrazione}, Esito.Messaggi)

        ' Rows start four eighth-point rows below the body top and go down two rows each; a row
        ' that would start past the foot goes to the next page, which has the same body.
        Dim Srp As New ClsStampaPreruolo
        Dim Alto As Integer = FoglioStampa.PosiYIn + 180, Piede As Integer = FoglioStampa.PosiYFin - 100
        Dim PerPagina As Integer = (Piede - Alto - 4 * Srp.Altezza8) \ (2 * Srp.Altezza8) + 1
        Preruolo(#9/1/1950#, 40)
        Dim Attese As Integer = CInt(Math.Ceiling(42 / PerPagina))
        Assert.True(Attese > 1)
        Assert.Equal(Attese, Stampa(Base.MnuStampaSeriviziPreruolo).Pagine)
        ' The page and row counters start again at the next print.
        Assert.Equal(Attese, Stampa(Base.MnuStampaSeriviziPreruolo).Pagine)
    End Sub

    <Fact>
    Public Sub Job55_Career_prints_the_grid_rows_page_by_page()
        Dim Esito As Anteprima = Stampa(Base.MnuStampaCarriera)
        Assert.Contains("Rossi Mario", Esito.Nome)
        Assert.Equal(1, Esito.Pagine)
        Assert.Equal({Registrazione}, Esito.Messaggi)
        ' The body draws each grid cell from column 1 on, as the grid shows it; the first career
        ' row is the economic entry of 01/09/1998 (motive 101).
        Dim Tabella(DsCarriera.DatiCarriera.Columns.Count, DsCarriera.DatiCarriera.Rows.Count + 5) As TipoDatiStampa
        Assert.True(New ClsStampa().StampaCorpoCarriera(Tabella, Griglia, 0, NuovaPagina()))
        Assert.Equal({"01/09/1998", "Immissione economica"}, {Griglia.Rows(0).Cells(1).FormattedValue, Griglia.Rows(0).Cells(2).FormattedValue})
        ' A career longer than a page goes on over more pages, each from the first row not yet
        ' printed, and the preview shows as many.
        For i As Integer = 1 To 80
            Aggiungi("ServiziRuolo", "DataInizio", #9/1/1998#.AddMonths(3 * i), "CodiceMotivazione", 49, "CodiceMansione", 8, "OrarioSvolto", 18 - i Mod 2, "PosizioneStipendio", 0, "AnnoClasseStipendio", 0)
        Next
        Assert.Empty(Rispondi(Sub() Base.CmdCalcola.PerformClick()))
        Dim Pagine As Integer = 0, Riga As Integer = 0, Pagina As PrintPageEventArgs
        Do
            Pagina = NuovaPagina()
            Pagine += 1
            Assert.True(New ClsStampa().StampaCorpoCarriera(Tabella, Griglia, Riga, Pagina))
        Loop While Pagina.HasMorePages
        Assert.True(Pagine > 1)
        Assert.Equal(Pagine, Stampa(Base.MnuStampaCarriera).Pagine)
    End Sub

    <Fact>
    Public Sub Job56_Pension_and_severance_report_holds_the_employee_and_the_computed_pension()
        Dim Esito As Anteprima = Stampa(Base.MnuStampaPensioneEBuonuscita)
        Assert.Contains("Rossi Mario", Esito.Nome)
        Assert.Equal(1, Esito.Pagine)
        Assert.Equal({Registrazione}, Esito.Messaggi)
        Dim Intestazione(35) As TipoDatiStampa, Corpo(130) As TipoDatiStampa, Righe As Integer
        Dim Pagina As PrintPageEventArgs = NuovaPagina()
        VbStampaFunzioni.StampaInizioReport(Intestazione, "Pensione e Buonuscita", "", Pagina)
        VBStampaReport.StampaCorpoPensioneBuonuscita(Corpo, Righe, Pagina)
        Assert.Contains("Rossi  Mario", Intestazione.Select(Function(T) T.Testo))
        ' 01/09/1998 to 01/09/2026: 28 years of service, and the computed gross monthly pension.
        Dim Testi As List(Of String) = Corpo.Select(Function(T) T.Testo).ToList
        Assert.Contains("28", Testi)
        Dim Lorda As Decimal = CDec(DsPensione.Pensione.Rows(0)("ImpPensioneTotaleLorda"))
        Assert.True(Lorda > 0)
        Assert.Contains(Format(Lorda, "#,###.#0"), Testi)
    End Sub

    <Fact>
    Public Sub Job57_Service_data_for_the_pension_lists_each_service_and_the_years()
        Dim Esito As Anteprima = Stampa(Base.MnuStampaUtiliPensione)
        Assert.Contains("Rossi Mario", Esito.Nome)
        Assert.Equal(1, Esito.Pagine)
        Assert.Equal({Registrazione}, Esito.Messaggi)
        Dim Corpo(130) As TipoDatiStampa, Righe As Integer
        Dim Periodi As DataTable = DsArcPensDip.Tables("DatiPeriodiPensione").Select("CodiceLavoratore = 'NESSUNO'").CopyToDataTable
        Assert.True(New ClsStampa().StampaCorpoDatiUtiliPensione(Corpo, Periodi, DsCalcoli.DatiUtiliPensione.Rows(0), Righe))
        Dim Testi As List(Of String) = Corpo.Take(Righe + 1).Select(Function(T) T.Testo).ToList
        Assert.Contains(Testi, Function(T) T IsNot Nothing AndAlso T.StartsWith("Servizio di ruolo"))
        Assert.Contains("28", Testi)
    End Sub

    <Fact>
    Public Sub Job58_Pay_slip_prints_the_month_and_its_net_pay()
        Dim Esito As Anteprima = Stampa(Sub() Base.MnuStampaStipendio.PerformClick())
        Assert.Contains("Rossi Mario", Esito.Nome)
        Assert.Equal(1, Esito.Pagine)
        Assert.Equal({Registrazione}, Esito.Messaggi)
        Dim Corpo(100) As VBClassiStampa.StrTipoDatiStampa
        Dim Alto As Integer = FoglioStampa.PosiYIn + 180
        Assert.True(New ClsStampa().StampaCorpoStipendioMensile_StampaPagina(Corpo, DsCalcoli.StipendioMese, 0, Alto, FoglioStampa.PosiYFin - 10))
        Dim Netto As Decimal = CDec(DsCalcoli.StipendioMese.Rows(0)("StipendioNetto"))
        Assert.True(Netto > 0)
        Dim Testi As List(Of String) = Corpo.Select(Function(T) T.Testo).ToList
        Assert.Contains(Netto.ToString("N2"), Testi)
        ' A line is printed only when its amount is read from the slip's row: the professional
        ' pay and the regional IRPEF too, under the names the slip's table gives them.
        Assert.Contains("Compenso Professionale", Testi)
        Assert.Contains("Irpef Regionale", Testi)
    End Sub

    <Fact>
    Public Sub Job60_TFS_print_is_reached_once_FlagProva_is_on_and_prints_the_severance_pay()
        ' Rossi Mario, in service from 01/09/1998, gets the TFS (hired before 2001) and no TFR.
        Assert.Equal(1, DsResoconti.TFS.Rows.Count)
        Assert.Equal(0, DsResoconti.TFR.Rows.Count)
        Dim Abilitata As Boolean = Base.MNUStampaTFS.Enabled
        Try
            ' Main leaves "TFS" off while FlagProva is off; the sector button turns both on.
            Base.MNUStampaTFS.Enabled = False
            GetType(MdiFrmBase).GetMethod("CmdAltroSettore_Click", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Base, {If(VbAvvioPensione.FlagSettoreLavoro = "Scuola", Base.CmdSettoreScuola, Base.CmdAltroSettore), EventArgs.Empty})
            Assert.True(VbAvvioPensione.FlagProva)
            Assert.True(Base.MNUStampaTFS.Enabled)
            ' With FlagProva on from the start, Main leaves "TFS" as the menu is made: it prints.
            Using Avviata As New MdiFrmBase
                Dim Esito As Anteprima = Stampa(Sub() Avviata.MNUStampaTFS.PerformClick())
                Assert.Contains("Rossi Mario", Esito.Nome)
                Assert.Contains("Stampa TFS", Esito.Nome)
                Assert.Equal(1, Esito.Pagine)
                Assert.Equal({Registrazione}, Esito.Messaggi)
            End Using
        Finally
            VbAvvioPensione.FlagProva = False
            Base.MNUStampaTFS.Enabled = Abilitata
        End Try
        ' The body shows the computed TFS in the slip's layout: gross, reduction, IRPEF and net,
        ' the net being the gross less the IRPEF on it.
        Dim Corpo(100) As VBClassiStampa.StrTipoDatiStampa
        Dim Alto As Integer = FoglioStampa.PosiYIn + 180
        Assert.True(New ClsStampa().StampaCorpoTFS_StampaPagina(Corpo, DsResoconti.TFS, 0, Alto, FoglioStampa.PosiYFin - 10, DsResoconti.TFR))
        Dim Tfs As DataRow = DsResoconti.TFS.Rows(0)
        Dim Lordo As Decimal = CDec(Tfs("BuonuscitaLorda")), Irpef As Decimal = CDec(Tfs("ImportoIrpefBuon")), Netto As Decimal = CDec(Tfs("ImportoNettoBuon"))
        Assert.True(Lordo > 0 AndAlso Irpef > 0)
        Assert.Equal(Math.Round(Lordo - Irpef, 2), Netto)
        Dim Testi As List(Of String) = Corpo.Select(Function(T) T.Testo).ToList
        For Each Voce As String In {"TFS Lordo", Lordo.ToString("N2"), "Riduzione", "IRPEF", Irpef.ToString("N2"), "TFS Netto", Netto.ToString("N2")}
            Assert.Contains(Voce, Testi)
        Next
    End Sub

    <Fact>
    Public Sub Job61_Results_grid_prints_landscape_and_its_counters_start_again()
        ' The sample page, which the other reports take, keeps its settings (put back should the
        ' grid print change them).
        Dim Pagina As PageSettings = DocumentoCampione.DefaultPageSettings, Margini As Margins = CType(Pagina.Margins.Clone, Margins), Orizzontale As Boolean = Pagina.Landscape
        Try
            Dim Esito As Anteprima = Stampa(Sub() Base.MnuStampaGriglia.PerformClick())
            Assert.Equal("Stampa Corpo Dati Griglia", Esito.Nome)
            Assert.Equal(1, Esito.Pagine)
            Assert.Equal({Registrazione}, Esito.Messaggi)
            Assert.True(Base.StampaTabella.DefaultPageSettings.Landscape)
            Assert.Equal({15, 15, 40, 40}, {Base.StampaTabella.DefaultPageSettings.Margins.Left, Base.StampaTabella.DefaultPageSettings.Margins.Right, Base.StampaTabella.DefaultPageSettings.Margins.Top, Base.StampaTabella.DefaultPageSettings.Margins.Bottom})
            Assert.Equal({Orizzontale, True}, {Pagina.Landscape, Pagina.Margins.Equals(Margini)})
            ' After the last page the page and row counters are back at 0.
            For Each Campo As String In {"cp", "cq"}
                Assert.Equal(0, CInt(GetType(MdiFrmBase).GetField(Campo, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Base)))
            Next
        Finally
            Pagina.Landscape = Orizzontale
            Pagina.Margins = Margini
        End Try
    End Sub

    <Fact>
    Public Sub Job62_63_Sample_sheet_page_setup_and_printer_choice()
        Dim Campione As Anteprima = Stampa(Sub() Base.FoglioCampioneToolStripMenuItem.PerformClick())
        Assert.Equal(1, Campione.Pagine)
        Assert.Equal({Registrazione}, Campione.Messaggi)

        ' "Imposta Pagina": whatever the dialog gives, the sample page goes back to portrait.
        Dim Orizzontale As Boolean = DocumentoCampione.DefaultPageSettings.Landscape
        Try
            DocumentoCampione.DefaultPageSettings.Landscape = True
            Rispondi(Sub() Base.MnuImpostaPagina.PerformClick(), Sub(F) F.DialogResult = DialogResult.OK)
            Assert.False(DocumentoCampione.DefaultPageSettings.Landscape)
        Finally
            DocumentoCampione.DefaultPageSettings.Landscape = Orizzontale
        End Try
        ' "Stampante" opens the print dialog on the stand-in printer.
        Dim Dialogo As Form = Nothing
        Rispondi(Sub() Base.MnuStampante.PerformClick(), Sub(F)
                                                             Dialogo = F
                                                             F.DialogResult = DialogResult.Cancel
                                                         End Sub)
        Assert.NotNull(Dialogo)
        Assert.Equal("PDF", DocumentoCampione.PrinterSettings.PrinterName)
    End Sub

#Region "Anteprima, pagine e dialoghi"

    Private Class Anteprima
        Friend Nome As String
        Friend Pagine As Integer
        Friend Messaggi As New List(Of String)
    End Class

    Private Function Stampa(Voce As ToolStripMenuItem) As Anteprima
        Dim Gestore As MethodInfo = GetType(MdiFrmBase).GetMethod("MnuStampe_click", BindingFlags.Instance Or BindingFlags.NonPublic)
        Return Stampa(Sub() Gestore.Invoke(Base, {Voce, EventArgs.Empty}))
    End Function

    ''' <summary>
    ''' Runs Azione up to its preview; there the document's pages are drawn again through a
    ''' PreviewPrintController and counted, the toolbar's Print button is pressed (its messages
    ''' are kept; no PDF comes of it) and the preview is closed.
    ''' </summary>
    Private Function Stampa(Azione As Action) As Anteprima
        Dim Esito As New Anteprima
        Dim Cartella As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim Stampati As Integer = If(IO.Directory.Exists(Cartella), IO.Directory.GetFiles(Cartella).Length, 0)
        Dim Altri As List(Of String) = Rispondi(Azione, Sub(F)
                                                            Dim Dialogo As ClsPrintPreviewDialogSelectPrinter = CType(F, ClsPrintPreviewDialogSelectPrinter)
                                                            Esito.Nome = Dialogo.Document.DocumentName
                                                            Dim Controllore As PrintController = Dialogo.Document.PrintController
                                                            Dim Anteprima As New PreviewPrintController
                                                            Dialogo.Document.PrintController = Anteprima
                                                            Dialogo.Document.Print()
                                                            Dialogo.Document.PrintController = Controllore
                                                            Esito.Pagine = Anteprima.GetPreviewPageInfo().Length
                                                            Dim Barra As ToolBar = Dialogo.Controls.OfType(Of ToolBar).Single
                                                            GetType(ToolBar).GetMethod("OnButtonClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Barra, {New ToolBarButtonClickEventArgs(Barra.Buttons(0))})
                                                            Dialogo.Close()
                                                        End Sub)
        ' The preview is the first dialog (no error message before it); what its Print button said follows.
        Esito.Messaggi.AddRange(Altri.Skip(1))
        Assert.Equal(Stampati, If(IO.Directory.Exists(Cartella), IO.Directory.GetFiles(Cartella).Length, 0))
        Return Esito
    End Function

    ''' <summary>
    ''' A page of the sample document drawn on a bitmap.
    ''' </summary>
    ' Every page is drawn on this one sheet, kept as long as the tests run: a Graphics finalized
    ' after its Bitmap corrupts libgdiplus's memory and ends the test host.
    Private Shared Foglio As Bitmap

    Private Shared Function NuovaPagina() As PrintPageEventArgs
        Dim Impostazioni As PageSettings = DocumentoCampione.DefaultPageSettings
        If Foglio Is Nothing Then Foglio = New Bitmap(Impostazioni.Bounds.Width, Impostazioni.Bounds.Height)
        Dim Grafica As Graphics = Graphics.FromImage(Foglio)
        Return New PrintPageEventArgs(Grafica, Impostazioni.Bounds, Impostazioni.Bounds, Impostazioni)
    End Function

    Private Shared Sub Aggiungi(Tabella As String, ParamArray Valori() As Object)
        Dim Riga As DataRow = DsArcPensDip.Tables(Tabella).NewRow
        Riga("CodiceLavoratore") = "NESSUNO"
        For i As Integer = 0 To Valori.Length - 1 Step 2
            Riga(CStr(Valori(i))) = Valori(i + 1)
        Next
        DsArcPensDip.Tables(Tabella).Rows.Add(Riga)
    End Sub

    ''' <summary>
    ''' Numero nine-month pre-service periods, one a year from Inizio.
    ''' </summary>
    Private Shared Sub Preruolo(Inizio As Date, Numero As Integer)
        For i As Integer = 0 To Numero - 1
            Aggiungi("ServiziPreruolo", "DataInizio", Inizio.AddYears(i), "DataFine", Inizio.AddYears(i).AddMonths(9).AddDays(-1), "CodiceTipoPreruolo", "EXSE", "CodiceMansione", 8, "OrarioSvolto", 18, "CodiceTipoRuolo", "N")
        Next
    End Sub

    ''' <summary>
    ''' Runs Azione while each modal dialog it opens gets the next answer (then Cancel), and gives
    ''' back what the dialogs showed: a message box its message, other forms their title.
    ''' </summary>
    Private Shared Function Rispondi(Azione As Action, ParamArray Risposte() As Action(Of Form)) As List(Of String)
        Dim Testi As New List(Of String)
        Dim Fatti As New HashSet(Of Form)
        Dim Timer As New Timer With {.Interval = 100}
        AddHandler Timer.Tick, Sub()
                                   Dim Dialogo As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(F) F.Modal AndAlso F.Visible)
                                   If Dialogo Is Nothing OrElse Fatti.Contains(Dialogo) Then Return
                                   Fatti.Add(Dialogo)
                                   Dim Campo As FieldInfo = Dialogo.GetType.GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                   Testi.Add(If(Campo IsNot Nothing, CStr(Campo.GetValue(Dialogo)), Dialogo.Text).Trim)
                                   Dim Risposta As Action(Of Form) = If(Testi.Count <= Risposte.Length, Risposte(Testi.Count - 1), Sub(F) F.DialogResult = DialogResult.Cancel)
                                   Dialogo.BeginInvoke(Sub() Risposta(Dialogo))
                               End Sub
        Timer.Start()
        Try
            Azione()
        Finally
            Timer.Dispose()
        End Try
        Return Testi
    End Function

#End Region

End Class
