' When the form loads, it binds its grids to tables of the pension dataset and fills labels with
' figures from CAV_CalcoloPensione. Each tab whose data is empty or does not apply is removed. The
' print buttons share the StampaTabella document: each sets FlagStampaTabella to pick a grid,
' copies printer and page settings from DocumentoCampione and opens a preview dialog. The
' PrintPage handler then draws that grid one page per call. It carries the next start row and the
' page count between calls in RigaFinale and NumeroPagina, and resets both after the last page so
' the next print starts again from row zero.
Imports CalcoloPensioni

Partial Public Class FrmRiepilogoPensione
    Inherits System.Windows.Forms.Form

    Private Sub FrmRiepilogoPensione_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' TbPensione is removed on every load, whatever the data.
        TabPensione.TabPages.Remove(TbPensione)
        Try
            ' The default view is sorted by year, descending. The grid below binds to this same
            ' view, so it shows the newest year first.
            CAV_IndiciIstat.Tab_Coef_QuotaB.DefaultView.Sort = "Anno Desc"
            ' With AutoGenerateColumns off, only the columns defined on the grid appear, so their
            ' bound property names must match the table's columns.
            GrdIndiciIstat.AutoGenerateColumns = False
            GrdIndiciIstat.DataSource = DsPensione.IndiciIstat

            GrdIndiciIstatRivalutato.DataSource = CAV_IndiciIstat.Tab_Coef_QuotaB.DefaultView


            ' This view keeps only rows whose TipoCalcoloMedia is not 'I'. The 'I' rows are shown
            ' further down through a second view on the same table with the opposite filter.
            Dim ImportiStipendiMedi As New DataView(DsPensione.Tables("ImportiStipendiMedi"))
            ImportiStipendiMedi.RowFilter = "TipoCalcoloMedia not like 'I'"
            ImportiStipendiMedi.Sort = "Anno Desc"
            GrdStipendioMedio.AutoGenerateColumns = False
            GrdStipendioMedio.DataSource = ImportiStipendiMedi

            GrdMontanteContributivo.AutoGenerateColumns = False
            GrdMontanteContributivo.DataSource = DsPensione.MontanteContributivo

            ' Only the first row of type 'N' feeds the labels. If there is none, the average
            ' salary tab is dropped.
            Dim DRows() As DataRow = DsPensione.StipendioMedio.Select("Tipocalcolo like 'N' ")
            ' The row count is converted to Boolean, so any count other than zero selects this
            ' branch.
            If DRows.Length Then
                ' These values come from Object fields. A DBNull would fail the conversion and
                ' jump to the Catch, skipping every later setup step.
                Dim ImportoComplessivoTecnico As Decimal = DRows(0)("ImportoComplessivoTecnico")
                Dim ImportoMedio As Decimal = DRows(0)("ImportoMedio")

                EtiMesiTotali.Text = DRows(0)("MesiComplessivi").ToString
                EtiStipendioMedio.Text = ImportoMedio.ToString(DatoFormat)
                EtiComplessivoTecnico.Text = ImportoComplessivoTecnico.ToString(DatoFormat)
                ' The monthly figure is the annual average over 12, e.g. 30000 gives 2500.
                EtiMedioMensile.Text = (ImportoMedio / 12).ToString(DatoFormat)
            Else
                TabPensione.TabPages.Remove(TbStipendioMedio)
            End If

            ' The figurative 95 tab and its labels are filled only when that table has rows.
            If DsPensione.MontanteContriButivoFigurativo95.Rows.Count = 0 Then
                TabPensione.TabPages.Remove(TbMontanteContriButivoFigurativo95)
            Else
                GrdMontanteContriButivoFigurativo95.AutoGenerateColumns = False
                GrdMontanteContriButivoFigurativo95.DataSource = DsPensione.Tables("MontanteContriButivoFigurativo95")

                EtiMOntanteContributivoFigurativo.Text = CAV_CalcoloPensione.MontanteContributiviFigurativo95.ToString(DatoFormat)
                EtiAliquotaMedia.Text = CAV_CalcoloPensione.AliquotaMediaFinale
                EtiContribuzioneFigurativamedia.Text = CAV_CalcoloPensione.ContribuzioneMediaFigurativa95.ToString(DatoFormat)
                EtiGiorni9395.Text = CAV_CalcoloPensione.Giornifigurativi9395
                EtiGiorniServizio92.Text = CAV_CalcoloPensione.GiorniServizioFine92.ToString
                EtiMontanteContributiviFigurativo95.Text = CAV_CalcoloPensione.MontanteContributiviFigurativo95
            End If

            ' The pre-role tab stays only when its table has rows.
            If DsPensione.MontanteContributivoPreruolo.Rows.Count = 0 Then
                TabPensione.TabPages.Remove(TbMontanteContributivoPreruolo)
            Else
                GrdMontanteContributivoPreruolo.AutoGenerateColumns = False
                GrdMontanteContributivoPreruolo.DataSource = DsPensione.MontanteContributivoPreruolo
            End If


            Dim ImportiStipendiFigurativiInabilita As New DataView(DsPensione.Tables("ImportiStipendiMedi"))
            ' This view holds only the rows with TipoCalcoloMedia 'I'. Their presence decides
            ' whether the inability tab is kept.
            ImportiStipendiFigurativiInabilita.RowFilter = "TipoCalcoloMedia like 'I'"
            ' TbContributivoFigurativoInabilita is always removed, whether or not inability rows
            ' exist.
            TabPensione.TabPages.Remove(TbContributivoFigurativoInabilita)
            If ImportiStipendiFigurativiInabilita.Count = 0 Then
                TabPensione.TabPages.Remove(TbMedioFigurativoInabilita)
            Else
                GrdMedioFigurativoInabilita.AutoGenerateColumns = False
                GrdMedioFigurativoInabilita.DataSource = ImportiStipendiFigurativiInabilita

                GrdMontanteContributivoFigurativoInabilita.AutoGenerateColumns = False
                GrdMontanteContributivoFigurativoInabilita.DataSource = DsPensione.MontanteContributivoFigurativoInabilita

                TxtEtaRiferimento.Text = CAV_CalcoloPensione.EtaRiferimento_Inabilita.ToString
                ' Age at the pension date is shown as years/months, e.g. 62/5.
                TxtEtaPensione.Text = DatiAnagrafe.EtaAnniDataPensione.ToString & "/" & DatiAnagrafe.EtaMesiDataPensione.ToString
                TxtMesifigurativi.Text = CAV_CalcoloPensione.Mesifigurativi_Inabilita.ToString

                TxtImpMedInabContributivo.Text = CAV_CalcoloPensione.ImpMedInabContributivo.ToString("N2")
                TxtMontanteContributivoInabilita.Text = CAV_CalcoloPensione.MontanteContributivo_Inabilita.ToString("N2")
            End If


            If DsRiepilogoStipendi.ImportiStipendiMensili.Rows.Count > 0 Then
            End If

            ' The pay-at-pension-date tab is filled only when PercentualeQuotaA is above zero.
            ' Otherwise it is removed.
            If CAV_CalcoloPensione.PercentualeQuotaA > 0 Then
                ' Only the base salary uses the culture's currency format "c". The other rows use
                ' "N2", two decimals with digit grouping.
                EtiStipendioAnnuale.Text = CAV_CalcoloPensione.StipendioBase.ToString("c")
                EtiStipendioMensile.Text = (CAV_CalcoloPensione.StipendioBase / 12).ToString("c")
                EtiContingenzaAnnuale.Text = CAV_CalcoloPensione.ContigenzaBase.ToString("N2")
                EtiContingenzaMensile.Text = (CAV_CalcoloPensione.ContigenzaBase / 12).ToString("N2")
                EtiVacanzaAnnuale.Text = CAV_CalcoloPensione.VacanzaBase.ToString("N2")
                EtiVacanzaMensile.Text = (CAV_CalcoloPensione.VacanzaBase / 12).ToString("N2")
                EtiAumentoAnnuale.Text = CAV_CalcoloPensione.AumentoBase.ToString("N2")
                EtiAumentoMensile.Text = (CAV_CalcoloPensione.AumentoBase / 12).ToString("N2")
                EtiAdPersoneAnnuale.Text = CAV_CalcoloPensione.AdPersoneBase.ToString("N2")
                EtiAdPersoneMensile.Text = (CAV_CalcoloPensione.AdPersoneBase / 12).ToString("N2")
                EtiStipendio_QuotaAAnnuale.Text = CAV_CalcoloPensione.StipFinaleQuotaA.ToString("N2")
                EtiStipendio_QuotaAMensile.Text = (CAV_CalcoloPensione.StipFinaleQuotaA / 12).ToString("N2")
                EtiStipendio_18Annaule.Text = CAV_CalcoloPensione.Stipendio_18.ToString("N2")
                EtiStipendio_18Mensile.Text = (CAV_CalcoloPensione.Stipendio_18 / 12).ToString("N2")
                ' The total adds base, vacanza, ad personam and aumento, but not contingenza,
                ' quota A or _18. E.g. 20000+500+300+200 gives 21000 a year and 1750.00 a month.
                Dim Totale As Decimal = CAV_CalcoloPensione.StipendioBase + CAV_CalcoloPensione.VacanzaBase + CAV_CalcoloPensione.AdPersoneBase + CAV_CalcoloPensione.AumentoBase
                EtiTotaleAnnuale.Text = Totale.ToString("N2")
                EtiTotaleMensile.Text = (Totale / 12).ToString("N2")
            Else
                TabPensione.TabPages.Remove(TbRetribuzoneDataPensione)

            End If
            ' Under Mono the tab that moves up in place of a removed selected tab stays hidden.
            TabPensione.SelectedTab.Show()

        Catch ex As Exception
            ' Any failure stops the remaining steps. Tabs removed before it stay removed.
            MostraErrore(ex, "", "")
        End Try
    End Sub

    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        Me.Close()
        MyBase.Dispose()
    End Sub


    ''' <summary>
    ''' This sets flag 0 for the montante grid but has no Handles clause. It leaves DocumentName as
    ''' an earlier print set it.
    ''' </summary>
    Private Sub CmdStampa_Click(sender As Object, e As EventArgs)
        Dim MOntanteRighe As Integer = 0
        FlagStampaTabella = 0
        Dim DialogoStampa As New ClsPrintPreviewDialogSelectPrinter


        With StampaTabella
            .PrinterSettings = DocumentoCampione.PrinterSettings
            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings
            .DefaultPageSettings.Landscape = True
            ' Margins are in hundredths of an inch: 15 is 0.15 inch at the sides and 40 is 0.4
            ' inch at top and bottom.
            .DefaultPageSettings.Margins.Left = 15
            .DefaultPageSettings.Margins.Right = 15
            .DefaultPageSettings.Margins.Top = 40
            .DefaultPageSettings.Margins.Bottom = 40
        End With

        DialogoStampa.Document = StampaTabella
        DialogoStampa.ShowDialog()
    End Sub

    ''' <summary>
    ''' Both fields outlive a single PrintPage call. They carry the page count and the row to resume
    ''' from until the last page resets them.
    ''' </summary>
    Private NumeroPagina As Integer = 0
    Private RigaFinale As Integer = 0
    Private Sub StampaTabella_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles StampaTabella.PrintPage
        Dim MOntanteRighe As Integer = 0
        Dim FontStampa As Font = Nothing
        ' The montante grid is the default. The flag checks below may replace it.
        Dim Stampa As New StampaDataGridView(GrdMontanteContributivo)

        If sender.documentname = "Stipendio Medio" Then
            Stampa = New StampaDataGridView(GrdStipendioMedio)
        End If

        ' Flag 0 prints the montante grid, 1 the average salary grid and 2 the figurative 95 grid.
        ' Any other value leaves the row count at 0 and the font at Nothing.
        If FlagStampaTabella = 0 Then
            MOntanteRighe = GrdMontanteContributivo.Rows.Count
            FontStampa = GrdMontanteContributivo.DefaultCellStyle.Font
        ElseIf FlagStampaTabella = 1 Then
            Stampa = New StampaDataGridView(GrdStipendioMedio)
            MOntanteRighe = GrdStipendioMedio.Rows.Count
            FontStampa = GrdStipendioMedio.DefaultCellStyle.Font
        ElseIf FlagStampaTabella = 2 Then
            Stampa = New StampaDataGridView(GrdMontanteContriButivoFigurativo95)
            MOntanteRighe = GrdMontanteContriButivoFigurativo95.Rows.Count
            FontStampa = GrdMontanteContriButivoFigurativo95.DefaultCellStyle.Font
        End If

        Dim RigaIniziale As Integer = 0
        ' The page settings are restored from DocumentoCampione on every page, and the printer
        ' settings are copied into this page's settings.
        StampaTabella.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
        e.PageSettings.PrinterSettings = StampaTabella.PrinterSettings

        NumeroPagina = NumeroPagina + 1

        ' Each page starts at the row reported as RigaFinale by the previous page's Draw. The
        ' first page starts at 0.
        RigaIniziale = RigaFinale
        Stampa.RigaIniziale = RigaIniziale
        Stampa.Draw(e)
        RigaFinale = Stampa.RigaFinale

        ' The page number is drawn at 100,20 in page units, inside the 0.4 inch top margin.
        e.Graphics.DrawString("Pagina n." & NumeroPagina, FontStampa, Brushes.Black, 100, 20)
        ' Another page is requested while RigaFinale is below the last row index. E.g. with 50
        ' rows, a page ending at 29 gives 29 < 49, so a new page resumes from 29. Printing stops
        ' once 49 is reached.
        If RigaFinale < MOntanteRighe - 1 Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            RigaFinale = 0
            NumeroPagina = 0
        End If
    End Sub

    ''' <summary>
    ''' This prints the average salary grid (flag 1). It names the document after the person's
    ''' surname and name, then disposes the dialog after it closes.
    ''' </summary>
    Private Sub CmdStampaMedia_tabella_Click(sender As Object, e As EventArgs) Handles CmdStampaMedia_tabella.Click
        Dim MOntanteRighe As Integer = 0

        Dim DialogoStampa As New ClsPrintPreviewDialogSelectPrinter
        FlagStampaTabella = 1

        With StampaTabella
            .DocumentName = DatiAnagrafe.Cognome + " " + DatiAnagrafe.Nome + " Stipendio Medio"
            .PrinterSettings = DocumentoCampione.PrinterSettings
            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings
            .DefaultPageSettings.Landscape = True
            .DefaultPageSettings.Margins.Left = 15
            .DefaultPageSettings.Margins.Right = 15
            .DefaultPageSettings.Margins.Top = 40
            .DefaultPageSettings.Margins.Bottom = 40
        End With

        DialogoStampa.Document = StampaTabella
        DialogoStampa.ShowDialog()
        DialogoStampa.Dispose()
    End Sub

    ''' <summary>
    ''' This only fills a ClsStampa with the person's data, the salary summary table, the grid and
    ''' the table name. It has no Handles clause.
    ''' </summary>
    Private Sub CmdStampaMedia_Click(sender As Object, e As EventArgs)
        Dim DialogoStampa As New ClsStampa

        With DialogoStampa
            .Anagrafe = DatiAnagrafe
            .TabellaDati = DsCalcoli.RiepilogoImportiStipendi
            .GrigliaDati = GrdStipendioMedio
            .Nometabella = "StampaStipendioMedio"
        End With


    End Sub

    ''' <summary>
    ''' This prints the figurative 95 grid (flag 2), using the same page layout as the other table
    ''' prints.
    ''' </summary>
    Private Sub CmdStampaFigurativo_Click(sender As Object, e As EventArgs) Handles CmdStampaFigurativo.Click
        Dim MOntanteRighe As Integer = 0
        Dim DialogoStampa As New ClsPrintPreviewDialogSelectPrinter
        FlagStampaTabella = 2

        With StampaTabella
            .PrinterSettings = DocumentoCampione.PrinterSettings
            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings
            .DefaultPageSettings.Landscape = True
            .DefaultPageSettings.Margins.Left = 15
            .DefaultPageSettings.Margins.Right = 15
            .DefaultPageSettings.Margins.Top = 40
            .DefaultPageSettings.Margins.Bottom = 40
        End With

        DialogoStampa.Document = StampaTabella
        DialogoStampa.ShowDialog()
        DialogoStampa.Dispose()
    End Sub

    ''' <summary>
    ''' One handler serves two buttons and tells them apart by the sender control's Name. For the
    ''' montante button, the table, grid and name are set only when the montante table has rows.
    ''' </summary>
    Private Sub CmdStampaMontanteContributivo_Click(sender As Object, e As EventArgs) Handles CmdStampaMedia.Click, CmdStampaMontanteContributivo.Click
        Dim DialogoStampa As New ClsStampa
        DialogoStampa.Anagrafe = DatiAnagrafe
        Select Case sender.name
            Case "CmdStampaMedia"
                DialogoStampa.TabellaDati = DsCalcoli.RiepilogoImportiStipendi
                DialogoStampa.GrigliaDati = GrdStipendioMedio
                DialogoStampa.Nometabella = "StampaStipendioMedio"
            Case "CmdStampaMontanteContributivo"
                If DsPensione.MontanteContributivo.Rows.Count > 0 Then
                    DialogoStampa.TabellaDati = DsPensione.MontanteContributivo
                    DialogoStampa.GrigliaDati = GrdMontanteContributivo
                    DialogoStampa.Nometabella = "MontanteContributivo"
                End If
        End Select
    End Sub

    ''' <summary>
    ''' This prints the montante grid (flag 0) under a name built from the person's surname and
    ''' name. It has no Handles clause.
    ''' </summary>
    Private Sub CmdStampaMontanteContributivo_tabella_Click(sender As Object, e As EventArgs)
        Dim MOntanteRighe As Integer = 0

        Dim DialogoStampa As New ClsPrintPreviewDialogSelectPrinter
        FlagStampaTabella = 0

        With StampaTabella
            .DocumentName = DatiAnagrafe.Cognome + " " + DatiAnagrafe.Nome + " Montante Contributivo"
            .PrinterSettings = DocumentoCampione.PrinterSettings
            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings
            .DefaultPageSettings.Landscape = True
            .DefaultPageSettings.Margins.Left = 15
            .DefaultPageSettings.Margins.Right = 15
            .DefaultPageSettings.Margins.Top = 40
            .DefaultPageSettings.Margins.Bottom = 40
        End With

        DialogoStampa.Document = StampaTabella
        DialogoStampa.ShowDialog()
    End Sub
End Class
