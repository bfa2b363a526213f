''' <summary>
''' Shows the results of a pension calculation as read-only labels and can print a snapshot of
''' itself. On load it reads only the first row of the "Pensione" table in DsPensione and of the
''' "Daticalcolati" table in DsCalcoli, formats each value into a label, and derives a few totals.
''' The print button captures the whole form into mPrintBitMap, asks for a printer through
''' MdiFrmBase's dialog and prints. The PrintPage handler then draws that stored bitmap, so the
''' bitmap must be captured before Print is called.
''' </summary>
Public Class FrmPensioneIndpdap

    ''' <summary>
    ''' Dispose after Close releases the form's controls and handles, so the form cannot be shown
    ''' again.
    ''' </summary>
    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub FrmPensioneIndpdap_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Error 91 (object variable not set) calls ShowError and stops loading. Any other error
        ' resumes at the next statement, so a bad field leaves its label unchanged and the
        ' remaining labels are still filled.
        On Error GoTo Errore_Load
        Dim MieRowT As DataRow
        Dim MieRowP As DataRow

        ' Both tables need at least one row; otherwise a message is shown and every label keeps
        ' its designer text.
        If DsPensione.Tables("Pensione").Rows.Count = 0 Or DsCalcoli.Tables("Daticalcolati").Rows.Count = 0 Then
            MsgBox("Mancano i dati di calcolo della pensione", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If
        ' This is called with the pension date before any label is formatted with DatoFormat
        ' below.
        Call AggiornaFormatoStampa(DatiAnagrafe.DataPensione)
        MieRowP = DsPensione.Tables("Pensione").Rows(0)
        MieRowT = DsCalcoli.Tables("Daticalcolati").Rows(0)

        EtiTipoCalcoloPensione.Text = MieRowP.Item("TipoCalcolo")
        EtiTipoPensione.Text = MieRowP.Item("TipoPensione")
        EtiPensioneFinaleAnno.Text = Format(MieRowP.Item("ImpPensioneNetta"), "N2")
        EtiDataPensione.Text = Format(MieRowP.Item("DataPensione"), "dd/MM/yyyy")
        EtiDataInizioContributivo.Text = Format(MieRowP.Item("DataInizioContributivo"), "dd/MM/yyyy")

        EtiDataCessazione.Text = Format(MieRowP.Item("DataCessazione"), "dd/MM/yyyy")
        EtiAnniPensioneCessazione.Text = MieRowT.Item("AnniPensioneCessazione").ToString
        EtiMesiPensioneCessazione.Text = MieRowT.Item("MesiPensioneCessazione").ToString
        ' "N3" gives three decimals, e.g. 12.3456 shows as 12.346, with the current culture's
        ' separators.
        EtiPercentualeCesazione.Text = Format(MieRowT.Item("PercPensTotRetFin"), "N3")

        EtiAnniPensione92.Text = MieRowT.Item("AnniPensione92").ToString
        EtiMesiPensione92.Text = MieRowT.Item("MesiPensione92").ToString
        EtiPercentuale92.Text = Format(MieRowT.Item("PercPensRet92"), "N3")

        EtiAnniPensioneFineRet.Text = MieRowT.Item("AnniPensioneFineRetributivo").ToString
        EtiMesiPensioneFineRet.Text = MieRowT.Item("MesiPensioneFineRetributivo").ToString
        EtiDataFineRetributivo.Text = Format(MieRowT.Item("DataFineRetributivo"), "dd/MM/yyyy")
        EtiPercentualeFineRetributivo.Text = Format(MieRowT.Item("PercPensFineRetributivo"), "N3")

        EtiAnniEtaDataPensione.Text = MieRowT.Item("EtaAnniPensione").ToString
        EtiMesiEtaDataPensione.Text = MieRowT.Item("EtaMesiPensione").ToString
        EtiPercentualeContributivo.Text = Format(MieRowT.Item("PercContrib"), "N3")

        EtiDiffPercPensRet2011_92.Text = Format(MieRowT.Item("DiffPercPensFinRet_92"), "N3")
        EtiDiffPercPensTotRetFin_2011.Text = Format(MieRowT.Item("DiffPercPensTotRetFin_2011"), "N3")
        EtiMontanteContributivoFigurativoInabilita.Text = Format(MieRowP.Item("ImpMOntanteContributivoInabilita"), DatoFormat)
        ' The salary-based share of the montante is the total minus the disability figurative
        ' part, e.g. 100000 - 15000 = 85000.
        EtiMontanteContributivo_Stipendi.Text = Format(MieRowP.Item("ImpMontantecontributivo") - MieRowP.Item("ImpMOntanteContributivoInabilita"), DatoFormat)

        Dim ts As Single = MieRowP.Item("StipendioFinaleQuotaA")
        EtiRetribuzionePensionabileCessazione.Text = Format(ts, DatoFormat)
        EtiRetribuzioneMedia.Text = Format(MieRowP.Item("StipendioMedioQuotaB"), DatoFormat)
        EtiMontanteContributivo.Text = Format(MieRowP.Item("ImpMontantecontributivo"), DatoFormat)
        EtiPensioneQuotaA.Text = Format(MieRowP.Item("ImpPensQuotaA"), DatoFormat)
        EtiPensioneQuotaB.Text = Format(MieRowP.Item("ImpPensQuotaB"), DatoFormat)
        EtiPensioneQuotaB1.Text = Format(MieRowP.Item("ImpPensQuotaB1"), DatoFormat)
        EtiPensioneQuotaC.Text = Format(MieRowP.Item("ImpPensContributivo"), DatoFormat)

        EtiImportoPrimaSomma.Text = Format(MieRowP.Item("ImpPensQuotaA") + MieRowP.Item("ImpPensQuotaB"), DatoFormat)
        ' The monthly gross total is shown as a yearly amount, e.g. 1500 × 12 = 18000.
        EtiImportoFinale.Text = Format(MieRowP.Item("ImpPensioneTotaleLorda") * 12, DatoFormat)

        If MieRowP.Item("ImpPensQuotaB1") < MieRowP.Item("ImpPensContributivo") Then
        Else
        End If

        ' The binding keeps this label in step with ImpPensioneNetta from now on, formatted "N2",
        ' replacing the one-off text set earlier.
        EtiPensioneFinaleAnno.DataBindings.Add("Text", DsPensione.Tables("Pensione"), "ImpPensioneNetta", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
        Exit Sub

Errore_Load:
        Select Case Err.Number
            Case 91
                Call ShowError()
                Exit Sub
            Case Else

        End Select
        Resume Next
    End Sub
    Private WithEvents mPrintDocument As New Printing.PrintDocument
    ''' <summary>
    ''' Holds the snapshot of the form that PrintPage draws; it is replaced on each print.
    ''' </summary>
    Dim mPrintBitMap As Bitmap
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles CmdStampa.Click
        If mPrintBitMap IsNot Nothing Then mPrintBitMap.Dispose()
        ' The bitmap covers the full outer size of the form, borders and title bar included.
        mPrintBitMap = New Bitmap(Me.Width, Me.Height)
        Dim rect As New Rectangle
        rect.Width = Me.Width
        rect.Height = Me.Height
        Me.DrawToBitmap(mPrintBitMap, rect)
        ' Because the field is WithEvents, assigning a new PrintDocument moves the PrintPage
        ' handler to the new instance.
        If mPrintDocument IsNot Nothing Then mPrintDocument.Dispose()
        mPrintDocument = New Printing.PrintDocument
        ' On cancel the snapshot is already taken but nothing is printed.
        If MdiFrmBase.StampaDialogoBase.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        mPrintDocument.PrinterSettings = MdiFrmBase.StampaDialogoBase.PrinterSettings
        mPrintDocument.DefaultPageSettings.Landscape = True
        mPrintDocument.DocumentName = "Stipendi Anno"

        mPrintDocument.Print()
        ' Landscape is reset after Print returns, leaving the document back in portrait.
        mPrintDocument.DefaultPageSettings.Landscape = False
    End Sub

    Private Sub m_PrintDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles mPrintDocument.PrintPage
        Dim X, Y As Integer

        ' Center on page

        X = e.MarginBounds.X + (e.MarginBounds.Width - mPrintBitMap.Width) \ 2

        ' E.g. MarginBounds.X 100, width 900 and a bitmap 700 wide give X = 100 + (900 - 700) \ 2
        ' = 200; a bitmap wider than the margins gives a smaller X and can be clipped.
        Y = e.MarginBounds.Y + (e.MarginBounds.Height - mPrintBitMap.Height) \ 2

        ' Print the image.
        e.Graphics.DrawImage(mPrintBitMap, X, Y)
        ' The whole snapshot fits on one page, so printing stops here.
        e.HasMorePages = False
    End Sub

    ''' <summary>
    ''' Runs whenever Load sets the pension date label, so Eti12_13's visibility follows
    ''' FlagContributivo12_13 as it stands at that moment.
    ''' </summary>
    Private Sub EtiDataPensione_TextChanged(sender As Object, e As EventArgs) Handles EtiDataPensione.TextChanged
        If FlagContributivo12_13 Then
            Eti12_13.Visible = True
        Else
            Eti12_13.Visible = False
        End If
    End Sub
End Class
