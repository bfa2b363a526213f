''' <summary>
''' Builds a year-by-year forecast of salary, pension and severance for the person in DatiAnagrafe,
''' shows it in a grid and prints it through a preview dialog. Load creates the DataTable and binds
''' it to the grid. CmdCalcola_Click clears it and fills it through
''' VBCalcoli.CalcolaPrevisione_Riepilogo, once with the all-contributory option forced off and,
''' when the person has that option set, a second time below a separator. The print handler then
''' maps table columns to print descriptors and passes them to the printing modules.
''' </summary>
Public Class FrmPrevisioni
    ''' <summary>
    ''' Created once in CreaTabella and bound to the grid, so each clear or fill done by the
    ''' calculation shows at once, and the print handler reads the same rows.
    ''' </summary>
    Dim TabellaPrev As DataTable
    ''' <summary>
    ''' Reused across prints; its PrintPage handler is attached in CmdStampa_Click.
    ''' </summary>
    Dim StampaPrevisione As New Printing.PrintDocument
    Dim EtaCor As Integer = 0
    Dim AnniPosseduti As Integer = 0
    Private Sub FrmPrevisioni_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CreaTabella()
        GrdDatiFuturi.AutoGenerateColumns = False
        ' A results grid, as in FrmConfrontoPensione: with the empty new row the last year computed
        ' did not show under Mono.
        GrdDatiFuturi.AllowUserToAddRows = False
        GrdDatiFuturi.DataSource = TabellaPrev
        EtiSpiegazione.Text = "Attenzione gli importi sono indicativi." & vbCrLf &
            " Essi sono calcolati facendo riferimento alla situazione della data iniziale."
    End Sub

    ''' <summary>
    ''' Column names must match the Nome values used by the print handler; CodiceDipende is stored
    ''' but has no print column.
    ''' </summary>
    Private Sub CreaTabella()
        TabellaPrev = New DataTable
        Try
            Dim Col1 As New Data.DataColumn("CodiceDipende")
            Col1.DataType = Type.GetType("System.String")
            TabellaPrev.Columns.Add(Col1)
            Dim Col2 As New Data.DataColumn("AnnoStipendio")
            Col2.DataType = Type.GetType("System.Int16")
            TabellaPrev.Columns.Add(Col2)
            Dim Col3 As New Data.DataColumn("Eta")
            Col3.DataType = Type.GetType("System.Int16")
            TabellaPrev.Columns.Add(Col3)
            Dim Col4 As New Data.DataColumn("Mesi")
            Col4.DataType = Type.GetType("System.Int16")
            TabellaPrev.Columns.Add(Col4)
            Dim Col5 As New Data.DataColumn("ImpStipendio")
            Col5.DataType = Type.GetType("System.Decimal")
            TabellaPrev.Columns.Add(Col5)
            Dim Col6 As New Data.DataColumn("AnnoPensione")
            Col6.DataType = Type.GetType("System.Int16")
            TabellaPrev.Columns.Add(Col6)
            Dim Col7 As New Data.DataColumn("AnniPensione")
            Col7.DataType = Type.GetType("System.Int16")
            TabellaPrev.Columns.Add(Col7)
            Dim Col8 As New Data.DataColumn("MesiPensione")
            Col8.DataType = Type.GetType("System.Int16")
            TabellaPrev.Columns.Add(Col8)
            Dim Col9 As New Data.DataColumn("ImpPensione")
            ' String rather than Decimal so that Aggiungi_RigaVuota can put a text label in this
            ' column.
            Col9.DataType = Type.GetType("System.String")
            TabellaPrev.Columns.Add(Col9)
            Dim Col10 As New Data.DataColumn("AnniTFS_TFR")
            Col10.DataType = Type.GetType("System.Int16")
            TabellaPrev.Columns.Add(Col10)
            Dim Col11 As New Data.DataColumn("ImpBuonuscita")
            Col11.DataType = Type.GetType("System.Decimal")
            TabellaPrev.Columns.Add(Col11)
        Catch ex As Exception
            ' On failure the table keeps only the columns added before the error, and Load still
            ' binds the grid to it.
            MostraErrore(ex, "Creazione tabella", "")
        End Try
    End Sub

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Rebuilds the whole forecast from the current DatiAnagrafe values each time it runs.
    ''' </summary>
    Private Sub CmdCalcola_Click() Handles CmdCalcola.Click
        Try
            Cursor = Cursors.WaitCursor
            CmdStampa.Enabled = False
            EtaCor = DatiAnagrafe.C_Eta.AnniFineAnno
            AnniPosseduti = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.AnniPensione_DataPensione
            Dim EtaPensAnticip As Integer = 70
            Dim EtaPensVecc As Integer = 45
            Dim OpzioneTutoContributivoPrev As Boolean = DatiAnagrafe.OpzioneTuttoContributivo
            Dim AnnoIniPrev As Integer = DatiAnagrafe.DataCalcoloPensione.Year
            Dim AnnoFinePrev As Integer
            ' The forecast runs up to the year after the later of the two retirement dates; e.g.
            ' old-age 2030-05-10 and early 2031-02-01 give 2031 + 1 = 2032.
            Dim DatImpDate As Date = DatiAnagrafe.C_DatePensionamento.DataPensioneVecchiaia
            DatImpDate = DatImpDate.AddYears(1)
            AnnoFinePrev = DatImpDate.Year
            If DatiAnagrafe.C_DatePensionamento.DataPensioneAnticipata > DatiAnagrafe.C_DatePensionamento.DataPensioneVecchiaia Then
                DatImpDate = DatiAnagrafe.C_DatePensionamento.DataPensioneAnticipata
                DatImpDate = DatImpDate.AddYears(1)
                AnnoFinePrev = DatImpDate.Year
            Else
            End If
            ' Removes the rows but keeps the columns, so the grid binding stays valid.
            TabellaPrev.Clear()
            ' The person's own setting is saved first in OpzioneTutoContributivoPrev, so the first
            ' pass always runs with the option off whatever the setting was.
            DatiAnagrafe.OpzioneTuttoContributivo = False
            Call VBCalcoli.CalcolaPrevisione_Riepilogo(TabellaPrev, AnnoIniPrev, AnnoFinePrev, EtaPensAnticip,
                                                   EtaPensVecc, False)
            ' Only when the option was originally on: the flag is set back to True and a second
            ' pass, with 65 and 42 instead of 70 and 45, is appended below the first one.
            If OpzioneTutoContributivoPrev = True Then
                DatiAnagrafe.OpzioneTuttoContributivo = True
                EtaPensAnticip = 65
                EtaPensVecc = 42
                'Aggiungo una riga vuota come separatore tra i due tipi di calcolo
                Aggiungi_RigaVuota()
                VBCalcoli.CalcolaPrevisione_Riepilogo(TabellaPrev, AnnoIniPrev, AnnoFinePrev, EtaPensAnticip,
                                                   EtaPensVecc, True)
            End If


        Catch ex As Exception
            MostraErrore(ex, 0, "")
        Finally
            ' Runs on success and on error, so the wait cursor never stays on.
            Cursor = Cursors.Arrow
        End Try
    End Sub

    ''' <summary>
    ''' Adds two rows: a blank one and one whose only text, in the string-typed ImpPensione column,
    ''' labels the block that follows.
    ''' </summary>
    Private Sub Aggiungi_RigaVuota()
        Dim NRiga As DataRow = TabellaPrev.NewRow
        NRiga("CodiceDipende") = DatiAnagrafe.CodiceDipende
        TabellaPrev.Rows.Add(NRiga)
        ' Marks the added row as Unchanged, so the table holds no pending changes.
        TabellaPrev.AcceptChanges()
        Dim NRiga1 As DataRow = TabellaPrev.NewRow
        NRiga1("CodiceDipende") = DatiAnagrafe.CodiceDipende
        NRiga1("ImpPensione") = "Tutto Contributivo"
        TabellaPrev.Rows.Add(NRiga1)
        TabellaPrev.AcceptChanges()
    End Sub

    Private Sub CmdStampa_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdStampa.Click
        ' Late-bound call on sender; the print runs only when the button has focus.
        If sender.focused = False Then Exit Sub
        If Not ProPro.UtenteRegistrato Then
        End If
        ' An empty table means no calculation has run since the form opened.
        If TabellaPrev.Rows.Count <= 0 Then
            MsgBox("Errore: Nessun dato in memoria", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If
        Dim PrintPreviewDialog1 As New ClsPrintPreviewDialogSelectPrinter
        With StampaPrevisione
            ' Printer and page settings come from the shared DocumentoCampione, then are forced to
            ' portrait.
            .PrinterSettings = DocumentoCampione.PrinterSettings
            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings
            .DefaultPageSettings.Landscape = False
            StampaPrevisione.DocumentName = DatiAnagrafe.Cognome & " " & DatiAnagrafe.Nome & "     - Previsione Pensione"
            ' Removing before adding keeps exactly one subscription; otherwise each click would
            ' add another handler and every page would be drawn once per click.
            RemoveHandler StampaPrevisione.PrintPage, AddressOf StampaPrevisione_StampaPagina
            AddHandler StampaPrevisione.PrintPage, AddressOf StampaPrevisione_StampaPagina
        End With
        PrintPreviewDialog1.Document = StampaPrevisione
        PrintPreviewDialog1.ShowDialog()

    End Sub

    ''' <summary>
    ''' Fills three descriptor arrays, lets the printing modules complete them, then draws each
    ''' entry whose Nome is not empty.
    ''' </summary>
    Private Sub StampaPrevisione_StampaPagina(ByVal sender As Object, ByVal e As Printing.PrintPageEventArgs)
        Dim I As Integer = 0

        Dim B As Integer = TabellaPrev.Rows.Count
        StampaPrevisione.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
        e.PageSettings.PrinterSettings = StampaPrevisione.PrinterSettings

        Dim MaxCol As Integer = 11
        ' Five spare rows above the data count; with 20 table rows MaxRig is 25 and the array
        ' below has 26 by 12 slots, since VB bounds are inclusive.
        Dim MaxRig As Integer = TabellaPrev.Rows.Count + 5
        Dim IntestaColPag1() As VbStampaFunzioni.TipoDatiStampa = New VbStampaFunzioni.TipoDatiStampa(7) {}
        Dim tabellaCampoPag1(MaxRig, MaxCol) As VbStampaFunzioni.TipoDatiStampa
        Dim RigheVuote(35) As VbStampaFunzioni.TipoDatiStampa
        Dim NumRigaPartenza As Integer = 0
        Dim Y1 As Integer
        ' Y1 = 11 matches no Case, so that slot keeps an empty Nome; column 0 is never filled here
        ' either.
        For Y1 = 1 To MaxCol
            Dim Nome As String = ""
            Dim Larghezza As Integer = 0
            Dim Testo As String = ""
            Dim Allineamento As New StringFormat
            Dim FormattoPerStampa As String = "####"
            Select Case Y1
                Case 1
                    Nome = "AnnoStipendio"
                    Larghezza = TrasformainCentPollici(15)
                    Testo = "Anno Stip."
                    Allineamento.Alignment = StringAlignment.Center
                Case 2
                    Nome = "Eta"
                    Larghezza = TrasformainCentPollici(15)
                    Testo = "Età Anni Data Pens."
                    Allineamento.Alignment = StringAlignment.Center
                    FormattoPerStampa = "##"
                Case 3
                    Nome = "Mesi"
                    Larghezza = TrasformainCentPollici(15)
                    Testo = "Età Mesi Data Pens."
                    Allineamento.Alignment = StringAlignment.Center
                Case 4
                    Nome = "ImpStipendio"
                    Larghezza = TrasformainCentPollici(25)
                    Testo = "Stipendio"
                    Allineamento.Alignment = StringAlignment.Far
                    ' Custom numeric format with grouping and two forced decimals, e.g. 1234.5
                    ' becomes 1.234,50 under an Italian culture.
                    FormattoPerStampa = "#,####.#0"
                Case 5
                    Nome = "AnnoPensione"
                    Larghezza = TrasformainCentPollici(15)
                    Testo = "Anno Pens."
                    Allineamento.Alignment = StringAlignment.Center
                Case 6
                    Nome = "AnniPensione"
                    Allineamento.Alignment = StringAlignment.Center
                    Larghezza = TrasformainCentPollici(15)
                    Testo = "Anni Pens."
                Case 7
                    Nome = "MesiPensione"
                    Larghezza = TrasformainCentPollici(15)
                    Testo = "Mesi Pens."
                    Allineamento.Alignment = StringAlignment.Center
                Case 8
                    Nome = "ImpPensione"
                    Larghezza = TrasformainCentPollici(25)
                    Testo = "Pensione"
                    Allineamento.Alignment = StringAlignment.Far
                    FormattoPerStampa = "#,####.#0"
                Case 9
                    Nome = "AnniTFS_TFR"
                    Larghezza = TrasformainCentPollici(15)
                    Testo = "Anni Buon."
                    Allineamento.Alignment = StringAlignment.Center
                Case 10
                    Nome = "ImpBuonuscita"
                    Larghezza = TrasformainCentPollici(25)
                    Testo = "Buonuscita"
                    Allineamento.Alignment = StringAlignment.Far
                    FormattoPerStampa = "#,####.#0"
            End Select
            ' Row 0 of the array holds the column headers and field names; the data rows are
            ' passed on with TabellaPrev.
            With tabellaCampoPag1(0, Y1)
                .Nome = Nome
                .Testo = Testo
                .Larghezza = Larghezza
                .LarghezzaF = Larghezza
                .Altezza = TrasformainCentPollici(15)
                .AllineamentoF = Allineamento.Alignment
                .FormatoStampa = FormattoPerStampa
            End With
        Next
        ' The three report calls run in this order before anything is drawn; if any of them
        ' throws, the page ends without drawing.
        Try
            VbStampaFunzioni.StampaInizioReport(RigheVuote, "Previsioni", "", e)
            Call VBStampaReport.StampaCorpoDatiTabelle(tabellaCampoPag1, TabellaPrev, NumRigaPartenza, MaxRig, e)
            VbStampaFunzioni.StampaNotaBene(IntestaColPag1, e)

        Catch ex As Exception
            MostraErrore(ex, "Errore nella stampa", "")
            Exit Sub
        End Try
        Dim A As Integer
        ' Slot 0 is skipped; only slots 1 to 35 can print.
        For A = 1 To 35
            With RigheVuote(A)
                ' Any non-empty string compares greater than "", so this test skips only blank
                ' slots.
                If .Nome > "" Then
                    VbStampaFunzioni.StampaTestoCor(RigheVuote(A), e)
                End If
            End With
        Next
        For C1 As Integer = 0 To MaxRig
            ' Stops at MaxCol - 1, so column 11, never filled above, is not drawn.
            For C As Integer = 0 To MaxCol - 1
                With tabellaCampoPag1(C1, C)
                    If .Nome > "" Then
                        VbStampaFunzioni.StampaTestoCor(tabellaCampoPag1(C1, C), e)
                    End If
                End With
            Next
        Next
        ' Slot 0 of the eight-slot array is never drawn.
        For C2 As Integer = 1 To 7
            With IntestaColPag1(C2)
                If .Nome > "" Then
                    VbStampaFunzioni.StampaTestoCor(IntestaColPag1(C2), e)
                End If
            End With
        Next

    End Sub
    ''' <summary>
    ''' Same preview flow as CmdStampa_Click but landscape, with no check on the table and no
    ''' PrintPage handler attached here.
    ''' </summary>
    Private Sub CmdStampaTabella_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim PrintPreviewDialog1 As New ClsPrintPreviewDialogSelectPrinter
        With StampaTabella
            .PrinterSettings = DocumentoCampione.PrinterSettings
            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings
            .DefaultPageSettings.Landscape = True
            ' PageSettings margins are in hundredths of an inch, so these give about 0.15 inch at
            ' the sides and 0.4 inch at top and bottom.
            .DefaultPageSettings.Margins.Left = 15
            .DefaultPageSettings.Margins.Right = 15
            .DefaultPageSettings.Margins.Top = 40
            .DefaultPageSettings.Margins.Bottom = 40

        End With
        PrintPreviewDialog1.Document = StampaTabella
        PrintPreviewDialog1.ShowDialog()

    End Sub
End Class
