''' <summary>
''' Shows the monthly salary summary held in DsRiepilogoStipendi.ImportiStipendiMensili in a grid
''' and prints it page by page. On load the form fills the table through VbCalcoli_DatasetRiepilogo
''' if it is empty, then wires one BindingSource to the navigator and the grid, so the grid, the
''' filters and the printout all use the same rows. Two toolbar boxes set the BindingSource filter
''' by role or by year, and each replaces whatever filter the other set. Printing shares
''' StampaTabella across calls, and the PrintPage handler keeps its page position in static
''' variables between pages.
''' </summary>
Public Class FrmRiepilogoStipendiMensili
    Private StampaTabella As New Drawing.Printing.PrintDocument
    Private BdsStipendiMensili As New BindingSource

    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        ' Close runs first so the form's closing events fire before Dispose releases the form and
        ' its BindingSource-bound controls.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub FrmRiepilogoStipendiMensili_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' The summary is only recalculated when the table has no rows, so reopening the form
        ' reuses rows that are already computed.
        If DsRiepilogoStipendi.ImportiStipendiMensili.Rows.Count = 0 Then
            VbCalcoli_DatasetRiepilogo.Calcolo_Riepiloghi_Stipendi()
        End If
        BdsStipendiMensili.DataSource = DsRiepilogoStipendi.ImportiStipendiMensili

        BdvStipendiMensili.BindingSource = BdsStipendiMensili
        ' Columns are defined in the designer; with auto-generation off, table columns without a
        ' matching grid column stay hidden.
        GrdStipendiMensili.AutoGenerateColumns = False
        GrdStipendiMensili.DataSource = BdsStipendiMensili
        ' Choosing the first entry changes the box text, which runs the role filter handler and
        ' applies that entry's filter from the start.
        ToolStripFiltraTipoRuolo.SelectedIndex = 0
    End Sub

    Private Sub CmdStampa_Click(sender As Object, e As EventArgs) Handles CmdStampa.Click

        Dim Stampa As New ClsPrintPreviewDialogSelectPrinter

        With StampaTabella
            ' Printer and page settings are copied from DocumentoCampione on every click, then
            ' forced to portrait for this table.
            .PrinterSettings = DocumentoCampione.PrinterSettings
            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings
            .DefaultPageSettings.Landscape = False
            .DocumentName = DatiAnagrafe.Cognome + " " + DatiAnagrafe.Nome + " Stampa stipendi mensili"
        End With

        ' Removing before adding keeps exactly one PrintPage handler however many times the button
        ' is clicked; a second handler would run each page twice and move the static page position
        ' twice. RemoveHandler does nothing when no handler is attached yet.
        RemoveHandler StampaTabella.PrintPage, AddressOf StampaTabella_PrintPage
        AddHandler StampaTabella.PrintPage, AddressOf StampaTabella_PrintPage

        Stampa.Document = StampaTabella
        Stampa.ShowDialog()

    End Sub
    Private Sub StampaTabella_PrintPage(sender As Object, e As Printing.PrintPageEventArgs)
        ' These statics survive between PrintPage calls and between print jobs of this form; they
        ' are reset when the last page is reached or when printing a page fails.
        Static Pagina As Integer = 0
        Static ContaPagine As Integer
        Dim Carattere As Font = New Font("Arial", 9, FontStyle.Regular)
        Dim Altezza As Integer
        Dim Contatore As Integer
        Dim NumeroPagine As Integer
        Dim NumeroPosizioni As Integer
        Dim NumeroRighe As Integer
        Dim Referenza As Integer


        Dim PosizioneY As Single
        Dim PosizioneX As Integer
        Dim CaratteriRiferimento() As TipoDatiStampa
        Dim LarghezzaColonna As Integer
        Dim TestoColonna As String
        Dim StrutturaDati As String
        Dim FontCorrente As Font
        Dim FormattoAllinea As Drawing.StringFormat
        Dim FormatoStampa As String
        Dim PosizioneColonna As Integer
        Dim CaratteriStampa(,) As TipoDatiStampa

        Altezza = Carattere.Height
        Carattere.Dispose()
        Contatore = 0
        ' Despite its name this is the row count, and it is compared with the row position in
        ' Pagina to decide whether another page is needed.
        NumeroPagine = DsRiepilogoStipendi.ImportiStipendiMensili.Rows.Count
        FontCorrente = GrdStipendiMensili.DefaultCellStyle.Font

        e.PageSettings.PrinterSettings = StampaTabella.PrinterSettings

        Dim CaratteriStampaIntestazione As TipoDatiStampa
        Dim IntestazionePagina(35) As TipoDatiStampa
        Dim NotaBene(7) As TipoDatiStampa
        NumeroPosizioni = 9

        NumeroRighe = 54

        ' Row 0 of this 55 by 10 grid holds the column definitions built below; the index runs 0
        ' to 9, but only positions 0 to 8 get a field, so position 9 keeps an empty Nome, zero
        ' width and the "c" format.
        ReDim CaratteriStampa(NumeroRighe, NumeroPosizioni)
        ' Referenza starts at the row where the previous page stopped, and the value it holds
        ' after the body is printed is stored back in Pagina for the next page.
        Referenza = Pagina
        For PosizioneColonna = 0 To NumeroPosizioni

            StrutturaDati = ""
            LarghezzaColonna = 0
            TestoColonna = ""
            FormattoAllinea = New Drawing.StringFormat
            ' "c" is the default, so the amount columns 3 to 8 print with the currency format
            ' while code, year and month override it.
            FormatoStampa = "c"
            Select Case PosizioneColonna
                Case 0
                    StrutturaDati = "CodiceDipende"
                    LarghezzaColonna = TrasformainCentPollici(15!)
                    TestoColonna = "Codice"
                    FormatoStampa = ""
                Case 1
                    StrutturaDati = "Anno"
                    LarghezzaColonna = TrasformainCentPollici(15!)
                    TestoColonna = "anno"
                    FormatoStampa = "g"
                Case 2
                    StrutturaDati = "mese"
                    LarghezzaColonna = TrasformainCentPollici(15!)
                    TestoColonna = "mese"
                    FormatoStampa = "g"
                Case 3
                    StrutturaDati = "Totale"
                    LarghezzaColonna = TrasformainCentPollici(20!)
                    TestoColonna = "stipendio"

                Case 4
                    StrutturaDati = "contingenza"
                    LarghezzaColonna = TrasformainCentPollici(20!)
                    TestoColonna = "I.I.S."

                Case 5
                    StrutturaDati = "TotaleComplessivo"
                    LarghezzaColonna = TrasformainCentPollici(20!)
                    TestoColonna = "Totale"

                Case 6
                    StrutturaDati = "CompensoAggiuntivoTotale"
                    LarghezzaColonna = TrasformainCentPollici(20!)
                    TestoColonna = "Compensi Aggiuntivi"

                Case 7
                    StrutturaDati = "18Totale"
                    LarghezzaColonna = TrasformainCentPollici(20!)
                    TestoColonna = "18 %"


                Case 8
                    StrutturaDati = "maggiore"
                    LarghezzaColonna = TrasformainCentPollici(20!)
                    TestoColonna = "Maggiore"
            End Select
            With CaratteriStampa(0, PosizioneColonna)
                .Nome = StrutturaDati
                .Testo = TestoColonna
                .Larghezza = LarghezzaColonna
                .LarghezzaF = LarghezzaColonna
                .Altezza = TrasformainCentPollici(10!)
                ' A fresh StringFormat has Near alignment, so the comparison is False and this
                ' stores 0; a Center alignment would give True, which is -1 in VB, negated to 1.
                .AllineamentoF = -(FormattoAllinea.Alignment = StringAlignment.Center)
                .FormatoStampa = FormatoStampa
            End With
        Next


        ReDim CaratteriRiferimento(2)
        ' Two lines are placed at fixed offsets of 190 and 1040 from the sheet's top position and
        ' drawn after the table body.
        StampaLinea(CaratteriRiferimento(0), FoglioStampa.PosiYIn() + 190)
        StampaLinea(CaratteriRiferimento(1), FoglioStampa.PosiYIn() + 1040)

        Try

            StampaInizioReport(IntestazionePagina, "Stipendi Mensili", "", e)
            StampaCorpoDatiTabelle(CaratteriStampa, DsRiepilogoStipendi.ImportiStipendiMensili, Referenza, NumeroRighe, e)

            StampaNotaBene(NotaBene, e)
            StampaTestoCor(CaratteriRiferimento(0), e)
            StampaTestoCor(CaratteriRiferimento(1), e)
        Catch ex As Exception
            MostraErrore(ex, "Errore nella stampa", "")
            Pagina = 0
            ContaPagine = 0
            Exit Sub
        End Try

        Pagina = Referenza
        Contatore = 1
        ContaPagine += 1
        ' Header entries are read from index 1, and entries with an empty Nome are skipped.
        For Indice1 = 1 To 35
            CaratteriStampaIntestazione = IntestazionePagina(Indice1)
            If CaratteriStampaIntestazione.Nome > "" Then
                StampaTestoCor(CaratteriStampaIntestazione, e)
            End If
        Next Indice1


        For Indice1 = 1 To NumeroPosizioni - 1
            With CaratteriStampa(0, Indice1)
                If .Nome > "" Then
                End If
            End With

        Next Indice1


        PosizioneY = FoglioStampa.PosiYFin() + TrasformainCentPollici(4!)
        ' The page number is drawn at a fixed 15 from the top of the page, horizontally offset
        ' from the sheet's left position.
        PosizioneX = FoglioStampa.PosiXIn() + TrasformainCentPollici(180!)

        e.Graphics.DrawString("Pagina n." & ContaPagine, FontCorrente, Brushes.Black, PosizioneX, 15)
        ' With 120 rows, pages keep coming while Pagina is below 120; once it reaches 120 the job
        ' stops and both statics go back to 0 so the next job starts over.
        If Pagina < NumeroPagine Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            Pagina = 0
            ContaPagine = 0
        End If
    End Sub

    Private Sub CkStipendi_CheckedChanged(sender As Object, e As EventArgs) Handles CkStipendi.CheckedChanged
        ' Shows or hides the same eight columns of effective amounts, base salary and hours
        ' together, so the grid switches between the short and the detailed view.
        If CkStipendi.Checked = True Then

            GrdStipendiMensili.Columns("StipendioEffettivo").Visible = True
            GrdStipendiMensili.Columns("ContingenzaEffettiva").Visible = True
            GrdStipendiMensili.Columns("CompensiAggiuntiviEffettivi").Visible = True
            GrdStipendiMensili.Columns("TotaleEffettivo").Visible = True
            GrdStipendiMensili.Columns("DiciottoPerCentoEffettivo").Visible = True
            GrdStipendiMensili.Columns("MaggioreEffettivo").Visible = True
            GrdStipendiMensili.Columns("StipendioBase").Visible = True
            GrdStipendiMensili.Columns("OreFatte").Visible = True
        Else
            GrdStipendiMensili.Columns("StipendioBase").Visible = False
            GrdStipendiMensili.Columns("StipendioEffettivo").Visible = False
            GrdStipendiMensili.Columns("ContingenzaEffettiva").Visible = False
            GrdStipendiMensili.Columns("CompensiAggiuntiviEffettivi").Visible = False
            GrdStipendiMensili.Columns("TotaleEffettivo").Visible = False
            GrdStipendiMensili.Columns("DiciottoPerCentoEffettivo").Visible = False
            GrdStipendiMensili.Columns("MaggioreEffettivo").Visible = False
            GrdStipendiMensili.Columns("OreFatte").Visible = False
        End If
    End Sub


    Private Sub ToolStripFiltaStipendi_TextChanged(sender As Object, e As EventArgs) Handles ToolStripFiltraTipoRuolo.TextChanged
        Dim Filtro As String
        Try
            ' The old filter is cleared first, so any text other than the two role names leaves
            ' every row visible, and a year filter set earlier is dropped as well.
            BdsStipendiMensili.RemoveFilter()
            Filtro = sender.text
            If Filtro = "Preruolo" Then
                BdsStipendiMensili.Filter = "Ruolo = False "
            ElseIf Filtro = "Ruolo" Then
                ' Preruolo compares Ruolo with False and Ruolo compares it with the string 'True'.
                BdsStipendiMensili.Filter = "Ruolo ='True'"
            End If
        Catch ex As Exception
            BdsStipendiMensili.RemoveFilter()
        End Try
    End Sub

    Private Sub ToolStripFiltraDateStipendi_TextChanged(sender As Object, e As EventArgs) Handles ToolStripFiltraDateStipendi.TextChanged
        Dim AnnoFiltro As Integer
        Dim Filtro As String
        Try

            ' The box text is converted to Integer implicitly; text that is not a number throws
            ' and the catch removes the filter.
            AnnoFiltro = sender.text
            ' Only years after 1990 filter the rows. While a year is being typed, partial values
            ' such as "2" or "201" are below the limit and clear the filter, and "2015" sets "Anno
            ' =2015", which also replaces any role filter.
            If AnnoFiltro > 1990 Then
                Filtro = "Anno =" & AnnoFiltro
                BdsStipendiMensili.Filter = Filtro
            Else
                BdsStipendiMensili.RemoveFilter()
            End If
        Catch ex As Exception
            BdsStipendiMensili.RemoveFilter()
        End Try
    End Sub
End Class
