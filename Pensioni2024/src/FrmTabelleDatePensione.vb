' Shows the early-pension and old-age-pension requirement tables from the shared DsArchivi dataset
' in two grids on tabs, and prints whichever tab is selected. Load binds both grids, the print
' button sets up the StampaTabella document and opens a preview, and PrintPage draws the chosen
' grid one page at a time. The start row and page number carry over between pages in static
' variables.
Imports System.Data.OleDb
Imports CNPensST.ExpressMagicFunctions

Public Class FrmTabelleDatePensione

    Private Sub CmdChiudi_Click(sender As System.Object, e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub FrmTabelleAntAnz_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' With generation off, the grids show only the columns already defined on them.
        GrdPensioneVecchiaia.AutoGenerateColumns = False
        GrdPensioneAnticipata.AutoGenerateColumns = False
        GrdPensioneAnticipata.DataSource = VbAvvioPensione.DsArchivi.Tables("RequisitiPensioneAnticipata")
        GrdPensioneVecchiaia.DataSource = VbAvvioPensione.DsArchivi.RequisitiPensioneVecchiaia
    End Sub

    Private Sub CmdStampa_Click(sender As System.Object, e As System.EventArgs) Handles CmdStampa.Click
        Dim MargineSinistro As Integer = 0
        Dim PrintPreviewDialog1 As New ClsPrintPreviewDialogSelectPrinter
        With StampaTabella
            '''''''''''''''''''''''''''''''''''''''''
            '  Memorizzo dati della stamp.pers.
            '''''''''''''''''''''''''''''''''''''''''
            .PrinterSettings = VbStampaFunzioni.DocumentoCampione.PrinterSettings
            ' The settings are cloned, so the landscape and margin changes below leave the sample
            ' document's settings as they were.
            .DefaultPageSettings = DirectCast(VbStampaFunzioni.DocumentoCampione.DefaultPageSettings.Clone(), System.Drawing.Printing.PageSettings)
            .DefaultPageSettings.Landscape = True
            ' Margins are in hundredths of an inch.
            .DefaultPageSettings.Margins.Left = 15
            .DefaultPageSettings.Margins.Right = 15
            .DefaultPageSettings.Margins.Top = 40
            .DefaultPageSettings.Margins.Bottom = 40
        End With
        PrintPreviewDialog1.Document = StampaTabella
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub StampaTabella_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles StampaTabella.PrintPage
        Dim GrdPensione As New DataGridView
        ' Index 0 prints the early-pension grid, and any other index prints the old-age grid.
        If Tab_DatePensione.SelectedIndex = 0 Then
            GrdPensione = GrdPensioneAnticipata
        Else
            GrdPensione = GrdPensioneVecchiaia
        End If

        Dim dg As StampaDataGridView = New StampaDataGridView(GrdPensione)
        ' These static locals keep their values across PrintPage calls within one print job.
        Static nPage As Integer
        Static contaRigheProspetto As Integer
        Dim PrintPos As Integer = 0
        Dim righe As Integer = GrdPensione.Rows.Count
        Dim fontCella As Font = GrdPensione.DefaultCellStyle.Font


        e.PageSettings.PrinterSettings = StampaTabella.PrinterSettings
        nPage = nPage + 1
        PrintPos = contaRigheProspetto
        dg.RigaIniziale = PrintPos
        dg.Draw(e)
        contaRigheProspetto = dg.RigaFinale

        e.Graphics.DrawString("Pagina n." & nPage, fontCella, Brushes.Black, 100, 20)
        ' With 50 rows and RigaFinale at 30, 30 < 49, so another page starts at row 30. Once
        ' RigaFinale reaches 49, printing stops and both counters reset for the next job.
        If contaRigheProspetto < righe - 1 Then

            e.HasMorePages = True
        Else
            e.HasMorePages = False
            contaRigheProspetto = 0
            nPage = 0
        End If
    End Sub
End Class
