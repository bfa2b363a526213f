''' <summary>
''' Shows yearly salary totals in a grid, lets the user filter them by year or switch to the
''' pre-role table, and prints them page by page. The load step fills the shared summary data set
''' only when its yearly table is still empty, and then binds that table to the grid and navigator
''' through one BindingSource. The filter handlers later swap or filter that same BindingSource.
''' Printing reuses one PrintDocument, whose PrintPage handler keeps its page count and resume row
''' in Static variables between pages of a job.
''' </summary>
Public Class FrmRiepilogoStipendiPerAnno

    Private StampaTabella As New Printing.PrintDocument
    Dim BdsStipendiPerAnno As New BindingSource

    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub FrmStipendiPerAnno_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The three calculations run only while the yearly table has no rows, so reopening the
        ' form reuses the rows already held in the shared data set instead of computing them
        ' again.
        If VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiPerAnno.Count <= 0 Then
            CalcolaRiepilogo_StipendiCarriera()
            CalcolaRiepilogo_StipendiMensili()
            CalcolaRiepilogo_StipendiPerAnno()

        End If

        BdsStipendiPerAnno.DataSource = VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiPerAnno

        BdvStipendiPerAnno.BindingSource = BdsStipendiPerAnno

        ' With automatic columns off, only the columns defined on the grid are shown, and each one
        ' reads the field named by its own data property.
        GrdStipendiPerAnno.AutoGenerateColumns = False
        GrdStipendiPerAnno.DataSource = BdsStipendiPerAnno



        ' Selecting the first entry can change the combo text, which runs the TextChanged handler
        ' below and sets which table the binding source shows.
        ToolStripFiltraTipoRuolo.SelectedIndex = 0


    End Sub

    Private Sub CmdStampa_Click(sender As Object, e As EventArgs) Handles CmdStampa.Click
        Dim Stampante As New ClsPrintPreviewDialogSelectPrinter

        With StampaTabella
            ' The sample document supplies the printer and page settings; only the orientation is
            ' then forced to portrait.
            .PrinterSettings = VbStampaFunzioni.DocumentoCampione.PrinterSettings
            .DefaultPageSettings = VbStampaFunzioni.DocumentoCampione.DefaultPageSettings
            .DefaultPageSettings.Landscape = False
            .DocumentName = VbAvvioPensione.DatiAnagrafe.Cognome & " " & VbAvvioPensione.DatiAnagrafe.Nome & " Stampa stipendi mensili"

        End With
        ' Removing before adding keeps exactly one PrintPage handler attached even after repeated
        ' clicks, so each page is drawn once per event.
        RemoveHandler StampaTabella.PrintPage, AddressOf StampaTabella_PerAnno
        AddHandler StampaTabella.PrintPage, AddressOf StampaTabella_PerAnno


        Stampante.Document = StampaTabella

        Stampante.ShowDialog()

    End Sub


    Private Sub StampaTabella_PerAnno(sender As Object, e As Printing.PrintPageEventArgs)
        ' These statics outlive a single page and the whole print job. Each PrintPage call resumes
        ' from RigaPartenza, and both values are reset when the last page is printed or printing fails.
        Static NumeroPagine As Integer
        ' Row 0 of the table is the first row printed when a job starts.
        Static RigaPartenza As Integer = 0


        Dim RigaCorrente As Integer

        Dim RigaFinale As Integer

        Dim FontStampa As Font

        Dim ColonnaCorrente As Integer
        Dim DatiStampa() As TipoDatiStampa


        RigaCorrente = 0
        RigaFinale = VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiPerAnno.Rows.Count()
        FontStampa = GrdStipendiPerAnno.DefaultCellStyle.Font

        e.PageSettings.PrinterSettings = StampaTabella.PrinterSettings

        ' Indices 0 to 35 are allocated, but the drawing loop below reads only 1 to 35.
        ReDim DatiStampa(35)


        Const NumeroColonneTitolo As Integer = 7

        Dim Colonne() As TipoDatiStampa

        ReDim Colonne(NumeroColonneTitolo)

        Const NoIndividuali As Integer = 8

        Const RigheMassime As Integer = 50


        ' Row 0 holds the column headings and rows 1 to 50 hold the body, and each row has nine
        ' cells (indices 0 to 8).
        Dim StampaArea(RigheMassime, NoIndividuali) As TipoDatiStampa

        ' The body call works on this copy of the resume row, and the stored value is updated only
        ' after the call succeeds.
        Dim RigaAppoggio As Integer = RigaPartenza

        Dim LineeTabella(2) As TipoDatiStampa
        ' Prepara intestazione tabella


        StampaLinea(LineeTabella(0), FoglioStampa.PosiYIn + 55)

        StampaLinea(LineeTabella(1), FoglioStampa.PosiYIn + 180)

        ' The loop covers columns 0 to 8, but the Select has no branch for 8, so that cell keeps
        ' an empty name and zero width.
        For ColonnaCorrente = 0 To NoIndividuali

            Dim NomeColonna As String
            Dim Larghezza As Integer
            Dim DatiColonna As String
            Dim GeneraStringFormat As New Drawing.StringFormat


            NomeColonna = ""

            Larghezza = 0
            DatiColonna = ""

            Select Case ColonnaCorrente

                Case 0

                    NomeColonna = "CodiceDipende"
                    ' The first two columns are given 15 units and the others 20, converted
                    ' through TrasformainCentPollici.
                    Larghezza = TrasformainCentPollici(15)
                    DatiColonna = "Codice"

                Case 1

                    NomeColonna = "Anno"
                    Larghezza = TrasformainCentPollici(15)
                    DatiColonna = "anno"

                Case 2

                    NomeColonna = "stipendio"
                    Larghezza = TrasformainCentPollici(20)
                    DatiColonna = "stipendio"

                Case 3

                    NomeColonna = "contingenza"
                    Larghezza = TrasformainCentPollici(20)
                    DatiColonna = "I.I.S."

                Case 4

                    NomeColonna = "totale"
                    Larghezza = TrasformainCentPollici(20)
                    DatiColonna = "Totale"

                Case 5

                    NomeColonna = "CompensoAggiuntivo"
                    Larghezza = TrasformainCentPollici(20)
                    DatiColonna = "Compensi Aggiuntivi"
                Case 6

                    NomeColonna = "18Stipendio"
                    Larghezza = TrasformainCentPollici(20)
                    DatiColonna = "18 %"

                Case 7

                    NomeColonna = "Maggiore"
                    Larghezza = TrasformainCentPollici(20)
                    DatiColonna = "Maggiore"


            End Select

            With StampaArea(0, ColonnaCorrente)
                .Nome = NomeColonna
                .Testo = DatiColonna
                .Larghezza = Larghezza
                .LarghezzaF = Larghezza
                .Altezza = TrasformainCentPollici(10)
                ' A new StringFormat has Near alignment, so every heading gets that default.
                .AllineamentoF = GeneraStringFormat.Alignment
            End With

        Next ColonnaCorrente


        ' Stampa testata tabelle;
        Try

            StampaInizioReport(DatiStampa, "Stipendi - Per Anno", "", e)

            ' Stampa dati tabella
            Call StampaCorpoDatiTabelle(StampaArea, VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiPerAnno, RigaAppoggio, RigheMassime, e)

            'Stampa del Nota bene


            Call StampaNotaBene(Colonne, e)

        Catch ex As Exception

            ' On failure both statics are reset, so the next print job starts again from row 0 and
            ' page 1.
            MostraErrore(ex, "Errore nella stampa", "")
            RigaPartenza = 0
            NumeroPagine = 0

            Exit Sub
        End Try

        ' The next page resumes from the row value left in RigaAppoggio by the table-body call.
        RigaPartenza = RigaAppoggio

        RigaCorrente = 1

        NumeroPagine = NumeroPagine + 1

        For IndiceDati As Integer = 1 To 35

            Dim DatiCor As TipoDatiStampa

            DatiCor = DatiStampa(IndiceDati)

            ' Entries with an empty Nome are skipped, so only the slots the report header filled
            ' are drawn.
            If DatiCor.Nome > "" Then
                StampaTestoCor(DatiCor, e)
            End If

        Next IndiceDati


        ' Headings and body are drawn only for columns 1 to 7, so the code column (0) and the
        ' unnamed column 8 are laid out but not printed here.
        For ColonnaCorrente = 1 To NoIndividuali - 1

            Dim DatStampa As TipoDatiStampa

            DatStampa = StampaArea(0, ColonnaCorrente)

            If DatStampa.Nome > "" Then

                StampaTestoCor(DatStampa, e)
            End If
        Next
        ' Every row from 1 to RigheMassime is visited, and empty cells are skipped by the name
        ' check.
        Do While RigaCorrente <= RigheMassime

            For ColonnaCorrente = 1 To NoIndividuali - 1

                If StampaArea(RigaCorrente, ColonnaCorrente).Nome > "" Then

                    StampaTestoCor(StampaArea(RigaCorrente, ColonnaCorrente), e)

                End If

            Next

            RigaCorrente = RigaCorrente + 1
        Loop


        ' Only entries 1 to 6 of the notes array are drawn.
        For IndiceColonna As Integer = 1 To 6
            Dim DatiCor As TipoDatiStampa

            DatiCor = Colonne(IndiceColonna)

            If DatiCor.Nome > "" Then
                StampaTestoCor(DatiCor, e)
            End If

        Next IndiceColonna

        e.Graphics.DrawString("Pagina n." & NumeroPagine, FontStampa, Brushes.Black, 100, 20)
        ' More pages follow while the resume row is below RigaFinale. For example, with 40 rows
        ' the job continues until RigaPartenza reaches 40.
        If RigaPartenza < RigaFinale Then

            e.HasMorePages = True
        Else

            e.HasMorePages = False
            RigaPartenza = 0
            NumeroPagine = 0
        End If


    End Sub

    ''' <summary>
    ''' Prints the grid as shown on screen through StampaDataGridView, resuming each page at the row
    ''' where the previous page stopped. It builds column descriptors from the header widths, with
    ''' PosiX adding up those widths; for example, widths 100 and 80 give PosiX 0 and 100. A job
    ''' ends once the resume row reaches the last grid row; with 30 rows, pages continue while
    ''' RigaInizio is below 29. The statics are then cleared for the next job.
    ''' </summary>
    Private Sub EldazaStampaTabella_PrintPage(sender As Object, e As Printing.PrintPageEventArgs)

        Static RigaInizio As Integer
        Static NumeroPagina As Integer


        Dim TabellaDaStampare As New StampaDataGridView(GrdStipendiPerAnno)

        Dim RigaStampaCorrente As Integer = 0

        Dim NumeroRighe As Integer = GrdStipendiPerAnno.Rows.Count

        Dim FontStampa As Font

        FontStampa = GrdStipendiPerAnno.DefaultCellStyle.Font


        Dim NumeroColonne As Integer
        Dim ColonnaCorrente As Integer
        Dim DatiStampa() As TipoDatiStampa

        NumeroColonne = GrdStipendiPerAnno.ColumnCount

        ReDim DatiStampa(NumeroColonne)


        Dim PosiziOnex As Integer
        PosiziOnex = 0

        For ColonnaCorrente = 0 To NumeroColonne - 1

            With DatiStampa(ColonnaCorrente)
                .Nome = GrdStipendiPerAnno.Columns(ColonnaCorrente).Name
                .Testo = GrdStipendiPerAnno.Columns(ColonnaCorrente).HeaderText
                .RapportoAltezzaRiga = 1
                .Larghezza = GrdStipendiPerAnno.Columns(ColonnaCorrente).HeaderCell.Size.Width
                .LarghezzaF = GrdStipendiPerAnno.Columns(ColonnaCorrente).HeaderCell.Size.Width
                .AllineamentoF = Drawing.StringAlignment.Center
                .DisegnaRettangolo = True
                .PosiX = PosiziOnex
            End With
            PosiziOnex = PosiziOnex + GrdStipendiPerAnno.Columns(ColonnaCorrente).HeaderCell.Size.Width

        Next ColonnaCorrente

        e.PageSettings.PrinterSettings = StampaTabella.PrinterSettings


        NumeroPagina = NumeroPagina + 1

        RigaStampaCorrente = RigaInizio
        TabellaDaStampare.RigaIniziale = RigaStampaCorrente

        TabellaDaStampare.Draw(e)

        ' The drawing object reports the row after the last one it fit, and that row becomes the
        ' start of the next page.
        RigaInizio = TabellaDaStampare.RigaFinale


        e.Graphics.DrawString("Pagina n." & NumeroPagina, FontStampa, Brushes.Black, 100, 20)
        If RigaInizio < NumeroRighe - 1 Then

            e.HasMorePages = True
        Else

            e.HasMorePages = False
            RigaInizio = 0
            NumeroPagina = 0
        End If

    End Sub

    Private Sub CkStipendi_CheckedChanged(sender As Object, e As EventArgs) Handles CkStipendi.CheckedChanged
        ' The same eight "effective" and base columns are shown or hidden together, and each name
        ' must match a column defined on the grid.
        If CkStipendi.Checked = True Then
            GrdStipendiPerAnno.Columns("StipendioEffettivo").Visible = True
            GrdStipendiPerAnno.Columns("ContingenzaEffettiva").Visible = True
            GrdStipendiPerAnno.Columns("CompensiAggiuntiviEffettivi").Visible = True
            GrdStipendiPerAnno.Columns("TotaleEffettivo").Visible = True
            GrdStipendiPerAnno.Columns("DiciottoPerCentoEffettivo").Visible = True
            GrdStipendiPerAnno.Columns("MaggioreEffettivo").Visible = True
            GrdStipendiPerAnno.Columns("StipendioBase").Visible = True
            GrdStipendiPerAnno.Columns("OreFatte").Visible = True

        Else

            GrdStipendiPerAnno.Columns("StipendioBase").Visible = False
            GrdStipendiPerAnno.Columns("StipendioEffettivo").Visible = False
            GrdStipendiPerAnno.Columns("ContingenzaEffettiva").Visible = False
            GrdStipendiPerAnno.Columns("CompensiAggiuntiviEffettivi").Visible = False
            GrdStipendiPerAnno.Columns("TotaleEffettivo").Visible = False
            GrdStipendiPerAnno.Columns("DiciottoPerCentoEffettivo").Visible = False
            GrdStipendiPerAnno.Columns("MaggioreEffettivo").Visible = False
            GrdStipendiPerAnno.Columns("OreFatte").Visible = False
        End If


    End Sub

    Private Sub ToolStripFiltaStipendi_TextChanged(sender As Object, e As EventArgs) Handles ToolStripFiltraTipoRuolo.TextChanged
        Try

            ' The text is read through late binding on sender, so this handler works with any
            ' control that exposes a text property.
            Dim CampoRicerca As String = sender.text

            ' Only the exact text "Preruolo" selects the pre-role table; "Ruolo" binds the yearly amounts.
            If CampoRicerca = "Preruolo" Then
                BdsStipendiPerAnno.DataSource = VbAvvioPensione.DsRiepilogoStipendi.ImpStipMensPreruolo
            Else
                BdsStipendiPerAnno.DataSource = VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiPerAnno
            End If

        Catch ex As Exception

            ' Any failure while rebinding leaves the current source in place and only clears its
            ' filter.
            BdsStipendiPerAnno.RemoveFilter()

        End Try
    End Sub

    Private Sub ToolStripFiltraDateStipendi_TextChanged(sender As Object, e As EventArgs) Handles ToolStripFiltraDateStipendi.TextChanged
        Try

            ' The control text is converted to Integer implicitly, so non-numeric or empty text
            ' throws and the Catch block clears the filter.
            Dim CampoRicerca As Integer = sender.text
            Dim Filtro As String

            ' Only years after 1990 filter the rows; for example, 2005 builds the filter "Anno
            ' =2005", while 1985 or 0 removes the filter and shows every row.
            If CampoRicerca > 1990 Then

                Filtro = "Anno =" & CampoRicerca

                BdsStipendiPerAnno.Filter = Filtro

            Else

                BdsStipendiPerAnno.RemoveFilter()

            End If




        Catch ex As Exception

            BdsStipendiPerAnno.RemoveFilter()

        End Try
    End Sub

End Class
