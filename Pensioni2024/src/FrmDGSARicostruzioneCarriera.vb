''' <summary>
''' Reconstructs a career at 1 September 2000 from years and months entered by the user. Loading
''' hands the grid's CarrieraRuolo table to the career object and clears it, so both share one
''' table. The initial-data button fills the text boxes through a modal dialog and the shared
''' DatiInserimento structure. The calculate button reads those boxes, converts them to days and
''' calls CalcolaCarrieraDSGA_2000. The print button captures the form as a bitmap that the
''' PrintPage handler centres on a landscape page.
''' </summary>
Public Class FrmDGSARicostruzioneCarriera

    Private DataSett2000 As Date = CDate(DateSerial(2000, 9, 1).ToShortDateString)
    Public Sub New()

        InitializeComponent()

        Try
            InizializzaBinding()
            EtiDataCalcolo.Text = (DateSerial(2000, 9, 1).ToShortDateString)

        Catch ex As Exception
            Call MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")

        End Try

    End Sub
    Public Sub InizializzaBinding()

        Call MsgBar("Binding Immissioni in ruolo", 0S)

        GrdDipende.AutoGenerateColumns = False

        ' Columns are turned off before binding so only the columns defined in the designer
        ' appear.
        GrdDipende.DataSource = DsCarriera.CarrieraRuolo

        Call MsgBar("", 0S)

    End Sub

    Private Sub CmdDatiInizialiCarriera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDatiInizialiCarriera.Click

        FrmDatiInizialiInput.EtiChiamante.Text = "2"  ' DG sa 2000

        ' Resets the totals and sets the 2000 reference date before the dialog opens, so it does
        ' not start from values left by an earlier entry.
        With DatiInserimento

            .DataRiferimento = DateSerial(2000, 9, 1)
            .MesiTot = 0
            .AnniTot = 0
            .AnniGiur = 0
            .MesiEcon = 0
            .AnniEcon = 0

        End With

        FrmDatiInizialiInput.ShowDialog()

        ' ShowDialog blocks until the dialog closes, so these lines read the values it left in
        ' DatiInserimento. Ricalcola later reads them from the text boxes.
        TxtAnniEconomici.Text = DatiInserimento.AnniEcon.ToString
        TxtAnniGiuridici.Text = DatiInserimento.AnniGiur.ToString
        TxtMesiEconomici.Text = DatiInserimento.MesiEcon.ToString
        TxtMesiGiuridici.Text = DatiInserimento.MesiGiur.ToString

    End Sub

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click

        Close()
        Dispose()

    End Sub

    Private Sub FrmDGSARicostruzioneCarriera_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call MsgBar("Carico Dati", 0S)

        Try

            ' Any exception thrown by this check is ignored, so loading always continues.
            If FrmAnagrafe.CmbMansione.SelectedValue <> DatiAnagrafe.CodiceMansione(True).ToString Then

                Call MsgBox("Attenzione la mansione della carriera è diversa da quella del quadro anagrafe", MsgBoxStyle.Critical, "Attenzione")

            End If

        Catch ex As Exception

        End Try

        ' The same DataTable object is handed over, so the grid shows whatever the career object
        ' writes to it.
        DatiAnagrafe.C_Carriera.TabellaCarriera = DsCarriera.CarrieraRuolo

        Call MsgBar("Aggiorna Controlli Testo", 0S)

        TxtAnniEconomici.Text = "" : TxtAnniGiuridici.Text = "" : TxtGiorniGiuridici.Text = ""
        TxtMesiEconomici.Text = "" : TxtMesiGiuridici.Text = "" : TxtGiorniEconomici.Text = ""
        TxtGiorniGiuridici.Text = ""

        ' Clearing here empties both the grid and the career object's table, because they are one
        ' object.
        DsCarriera.CarrieraRuolo.Clear()

    End Sub

    Private Sub Ricalcola()

        Dim AnniTot, AnniEc, AnniFun, AnniTotIni As Integer
        Dim MesiEc As Integer

        ' Example: economic 10y 3m and legal 2y 5m give MesiEc 8, AnniTot 12 and AnniTotIni 152
        ' months. AnniEc is then 123 months.
        MesiEc = Val(TxtMesiEconomici.Text) + Val(TxtMesiGiuridici.Text)
        AnniTot = Val(TxtAnniEconomici.Text) + Val(TxtAnniGiuridici.Text)
        AnniTotIni = 12 * AnniTot + MesiEc

        AnniEc = Val(TxtAnniEconomici.Text) * 12 + Val(TxtMesiEconomici.Text)
        AnniFun = Val(TxtAnniFunzione.Text) * 12 + Val(TxtMesiFunzione.Text)

        If AnniFun <= 0 Then AnniFun = AnniTotIni  'Se la funzione è vuoto equivale come se è quella di ruolo

        ' A total below 12 months is rejected before any calculation.
        If AnniTotIni < 12 Then

            Call MsgBox("Dati inseriti troppo bassi", MsgBoxStyle.Critical, "Errore")

        Else

            Try
                Call MsgBarra("Calcola Inquadramento iniziale", 0S, Me)
                ' Months are passed as 30-day months, so 152 and 123 become 4560 and 3690 days.
                DatiAnagrafe.C_Carriera.CalcolaCarrieraDSGA_2000(AnniTotIni * 30, AnniEc * 30)
                Call MsgBarra("Pronto", 0S, Me)


            Catch ex As Exception

                Call MsgBox(ex.Message, MsgBoxStyle.Critical, "Aggiorna Etchette")

            End Try
        End If

    End Sub
    Private Sub CmdCalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCalcola.Click

        Call Ricalcola()

    End Sub

    '---- gestione della stampa
    Private WithEvents mPrintDocument As New System.Drawing.Printing.PrintDocument

    Private mPrintBitMap As Bitmap
    Private Sub CmdStampaQuadro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdStampaQuadro.Click

        ' The previous capture is disposed to release its image memory before it is replaced.
        If mPrintBitMap IsNot Nothing Then mPrintBitMap.Dispose()
        mPrintBitMap = New Drawing.Bitmap(Me.Width, Me.Height)

        Dim rectangle As New Rectangle
        rectangle.Width = Me.Width
        rectangle.Height = Me.Height

        Me.DrawToBitmap(mPrintBitMap, rectangle)

        ' Assigning to the WithEvents field rewires the PrintPage handler to the new document.
        mPrintDocument = New Printing.PrintDocument
        mPrintDocument.DefaultPageSettings.Landscape = True

        mPrintDocument.Print()

    End Sub

    Private Sub m_PrintDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles mPrintDocument.PrintPage

        ' Integer division centres the image. Margin X 50, width 900 and bitmap 1000 give x = 50 +
        ' (-100)\2 = 0, so a wider image spills past the margin.
        Dim x As Integer = e.MarginBounds.X + (e.MarginBounds.Width - mPrintBitMap.Width) \ 2
        Dim y As Integer = e.MarginBounds.Y + (e.MarginBounds.Height - mPrintBitMap.Height) \ 2

        e.Graphics.DrawImage(mPrintBitMap, x, y)
        ' The capture always fits on exactly one page.
        e.HasMorePages = False

    End Sub

End Class
