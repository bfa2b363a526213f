' Shows the RiepilogoImportiStipendi table from the shared DsCalcoli dataset in a grid and prints
' it in pages. On load, the table is filled only if it is still empty. A BindingSource links the
' grid and the navigator to that table. CmdStampaTabella_Click sets up StampaTabella from
' DocumentoCampione's settings and opens a preview dialog, which raises StampaTabella_PrintPage
' once per page. Between pages, the form fields PaginaStampa and RigaInizioStampa carry the page
' number and the next grid row, and both return to zero after the last page.
Imports CNPensST
Public Class FrmRiepilogoStipendi
    ''' <summary>
    ''' BdsRiepilogoStipendi is shared by the grid and the BdvRiepilogoStipendi navigator, so both
    ''' follow the same current row.
    ''' </summary>
    Dim BdsRiepilogoStipendi As New BindingSource
    ''' <summary>
    ''' PaginaStampa and RigaInizioStampa outlive a single PrintPage call: the page counter and the
    ''' first grid row of the next page.
    ''' </summary>
    Dim PaginaStampa As Integer
    Dim RigaInizioStampa As Integer
    ''' <summary>
    ''' PaginaStampaRiepilogo is the page counter used only by BakStampaTabella_PrintPage.
    ''' </summary>
    Dim PaginaStampaRiepilogo As Integer
    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Close()
        Dispose()
    End Sub
    Private Sub FrmRiepilogoStipendi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The summary is computed only when the table has no rows, so reopening the form reuses
        ' rows already held in DsCalcoli.
        If VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.Rows.Count = 0 Then
            Call VBCalcoli.CalcolaRiepilogoStipendiDa96()
        End If
        BdsRiepilogoStipendi.DataSource = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi

        BdvRiepilogoStipendi.BindingSource = BdsRiepilogoStipendi

        ' Set before DataSource so the grid keeps only its designer-defined columns instead of
        ' generating one for every table field.
        GrdRiepilogoStipendi.AutoGenerateColumns = False
        GrdRiepilogoStipendi.DataSource = BdsRiepilogoStipendi

    End Sub
    Private Sub StampaTabella_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles StampaTabella.PrintPage
        ' A new StampaDataGridView is made on every page, so the position comes only from
        ' RigaInizioStampa.
        Dim StpGriglia As New StampaDataGridView(GrdRiepilogoStipendi)
        Dim RigaDaStampare As Integer = 0
        Dim RigheDaStampare As Integer = GrdRiepilogoStipendi.Rows.Count
        Dim FontStampa As Font = GrdRiepilogoStipendi.DefaultCellStyle.Font

        StampaTabella.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
        e.PageSettings.PrinterSettings = StampaTabella.PrinterSettings

        ' Incremented before drawing, so the first page is numbered 1.
        PaginaStampa += 1
        RigaDaStampare = RigaInizioStampa

        StpGriglia.RigaIniziale = RigaDaStampare                'Imposto la prima riga da Stampare 
        StpGriglia.Draw(e)                                      'Eseguo la stampa
        'Imposto il nuovo indice di stampa
        RigaInizioStampa = StpGriglia.RigaFinale

        ' Coordinates are in hundredths of an inch, the default unit of a printer Graphics.
        e.Graphics.DrawString("Pagina n." & PaginaStampa, FontStampa, Brushes.Black, 100, 20)
        ' Example with 120 grid rows: if Draw stops at RigaFinale 45, then 45 < 119 and another
        ' page follows; once RigaFinale reaches 119 or more, printing ends.
        If (RigaInizioStampa < RigheDaStampare - 1) Then


            e.HasMorePages = True
        Else
            e.HasMorePages = False
            ' Both counters reset so a later run of the same document starts again at row 0 and
            ' page 1.
            RigaInizioStampa = 0
            PaginaStampa = 0

        End If

    End Sub

    Private Sub CmdEsporta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEsposrta.Click

    End Sub
    Private Sub CmdStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdStampa.Click
        Dim StampaSituazioneStipendi As New ClsStampa
        StampaSituazioneStipendi.Anagrafe = VbAvvioPensione.DatiAnagrafe
        StampaSituazioneStipendi.TabellaDati = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi
        StampaSituazioneStipendi.GrigliaDati = GrdRiepilogoStipendi
        StampaSituazioneStipendi.Nometabella = "StampaRiepilogoStipendi"
    End Sub

    ''' <summary>
    ''' StampaTabella copies its printer and page settings from DocumentoCampione and is then forced
    ''' to landscape with its own margins before preview.
    ''' </summary>
    Private Sub CmdStampaTabella_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdStampaTabella.Click
        Dim Anteprima As New ClsPrintPreviewDialogSelectPrinter
        With StampaTabella
            .PrinterSettings = DocumentoCampione.PrinterSettings
            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings
            .DefaultPageSettings.Landscape = True
            ' Margins are in hundredths of an inch, so 15 is 0.15 inch at each side and 40 is 0.4
            ' inch at top and bottom.
            .DefaultPageSettings.Margins.Left = 15
            .DefaultPageSettings.Margins.Right = 15
            .DefaultPageSettings.Margins.Top = 40
            .DefaultPageSettings.Margins.Bottom = 40
        End With
        Anteprima.Document = StampaTabella
        Anteprima.ShowDialog()
    End Sub
    Private Sub BakStampaTabella_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Static keeps the row position across PrintPage calls of this method; it starts at 1 and
        ' returns to 0 after the last page.
        Static PaginaRighe As Integer = 1
        Dim indice As Integer = 0
        Dim RigheTotali As Integer = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.Rows.Count
        Dim FontStampa As Font = GrdRiepilogoStipendi.DefaultCellStyle.Font

        e.PageSettings.PrinterSettings = StampaTabella.PrinterSettings

        ' These arrays hold indexes 0 to 35 and 0 to 6; the drawing loops below read from index 1
        ' upward.
        Dim IntestazionedocStampa(35) As TipoDatiStampa
        Dim NotaBeneStampa(6) As TipoDatiStampa
        Dim TotaleColonne = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.Columns.Count
        Dim TotaleRIghe = 50
        ' Row 0 of DatiRiepilogoTbl holds the column headers; rows 1 to 50 are the body slots
        ' drawn by the While loop below.
        Dim DatiRiepilogoTbl(TotaleRIghe, TotaleColonne) As TipoDatiStampa
        Dim PrimaRiga As Integer = PaginaRighe
        ' The loop runs one index past the last column, and any index above 8 falls outside the
        ' Select, leaving an entry with empty text and zero width.
        For indice = 0 To TotaleColonne
            Dim NomeCol As String = ""
            Dim LarghezzaCol As Integer = 0
            Dim Testointestazione As String = ""
            Dim FTest As New StringFormat

            Select Case indice
                Case 0
                    NomeCol = "CodiceDipende"
                    LarghezzaCol = VBGenerali.TrasformainCentPollici(15)
                    Testointestazione = "Codice"
                Case 1
                    NomeCol = "Anno"
                    LarghezzaCol = VBGenerali.TrasformainCentPollici(15)
                    Testointestazione = "anno"
                Case 2
                    NomeCol = "mese"
                    LarghezzaCol = VBGenerali.TrasformainCentPollici(15)
                    Testointestazione = "mese"

                Case 3
                    NomeCol = "stipendio"
                    LarghezzaCol = VBGenerali.TrasformainCentPollici(20)
                    Testointestazione = "stipendio"

                Case 4
                    NomeCol = "contingenza"
                    LarghezzaCol = VBGenerali.TrasformainCentPollici(20)
                    Testointestazione = "I.I.S."
                Case 5
                    NomeCol = "totale"
                    LarghezzaCol = VBGenerali.TrasformainCentPollici(20)
                    Testointestazione = "Totale"
                Case 6
                    NomeCol = "aggiuntivi"
                    LarghezzaCol = VBGenerali.TrasformainCentPollici(20)
                    Testointestazione = "Compensi Aggiuntivi"

                Case 7
                    NomeCol = "18stipendio"
                    LarghezzaCol = VBGenerali.TrasformainCentPollici(20)
                    Testointestazione = "18 %"

                Case 8
                    NomeCol = "maggiore"
                    LarghezzaCol = VBGenerali.TrasformainCentPollici(20)
                    Testointestazione = "Maggiore"

            End Select

            With DatiRiepilogoTbl(0, indice)
                .Nome = NomeCol
                .Testo = Testointestazione
                .Larghezza = LarghezzaCol
                .LarghezzaF = LarghezzaCol
                .Altezza = VBGenerali.TrasformainCentPollici(10)
                .AllineamentoF = FTest.Alignment = StringAlignment.Center
            End With

        Next

        Try

            VbStampaFunzioni.StampaInizioReport(IntestazionedocStampa, "Dati carrriera", "", e)
            ' PrimaRiga starts from the static PaginaRighe, and its value after this call becomes
            ' the start of the next page.
            VBStampaReport.StampaCorpoDatiTabelle(DatiRiepilogoTbl, VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi, PrimaRiga, TotaleRIghe, e)

            VbStampaFunzioni.StampaNotaBene(NotaBeneStampa, e)
        Catch ex As Exception
            ' On error, the message is shown and the method exits before HasMorePages is set;
            ' since it defaults to False, printing stops there.
            Call VBGenerali.MostraErrore(ex, "Errore nella stampa", "")
            Exit Sub
        End Try

        ' PaginaRighe stores the value of PrimaRiga after the report calls for the next PrintPage
        ' event.
        PaginaRighe = PrimaRiga

        indice = 1

        PaginaStampaRiepilogo += 1

        'Stampa della intestazione
        For Colonna As Integer = 1 To 35
            Dim StampaRD As TipoDatiStampa = IntestazionedocStampa(Colonna)
            If StampaRD.Nome > "" Then
                VbStampaFunzioni.StampaTestoCor(StampaRD, e)
            End If
        Next
        ' Header cells are drawn from column 1 to TotaleColonne - 1, so column 0 of row 0 is not
        ' drawn by this loop.
        For Colonna As Integer = 1 To TotaleColonne - 1
            Dim StampaInt As TipoDatiStampa = DatiRiepilogoTbl(0, Colonna)
            If StampaInt.Nome > "" Then
                VbStampaFunzioni.StampaTestoCor(StampaInt, e)
            End If
        Next

        ' Walks body rows 1 to TotaleRIghe (50), drawing only cells that have a Nome.
        While indice <= TotaleRIghe
            'Stampa delle righe
            For Colonna As Integer = 1 To TotaleColonne - 1
                If DatiRiepilogoTbl(indice, Colonna).Nome > "" Then
                    Call VbStampaFunzioni.StampaTestoCor(DatiRiepilogoTbl(indice, Colonna), e)
                End If
            Next
            indice = indice + 1

        End While

        'Stampa delle note a piede pagina
        For Colonna As Integer = 1 To 6
            Dim StampaNB As TipoDatiStampa = NotaBeneStampa(Colonna)
            If StampaNB.Nome > "" Then
                VbStampaFunzioni.StampaTestoCor(StampaNB, e)
            End If
        Next

        e.Graphics.DrawString("Pagina n." & PaginaStampaRiepilogo, FontStampa, Brushes.Black, 100, 20)
        ' Another page follows while the stored row is below RigheTotali - 1; otherwise both the
        ' static row and the page counter reset for the next print job.
        If PaginaRighe < RigheTotali - 1 Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            PaginaRighe = 0
            PaginaStampaRiepilogo = 0

        End If
    End Sub
End Class
