' Shows and prints a one-row summary of a pension's qualifying service data, built from the
' calculation objects shared through VbAvvioPensione. When an input changes, Ricalcola runs three
' steps in order: the service-data calculation, then the retirement dates, then
' AggiornaTabellaPerDatiUtili, which rebuilds the single row of TbDatiUtiliPensione. That row 0 is
' the only data source for the date-label colour checks and for the printed page.
' CreaTabellaPerDatiUtili must build the table's columns before any of this runs. Most handlers
' exit unless the sender control has focus, so Checked or Text changes made from code do not start
' a recalculation.
Partial Public Class FrmServiziUtiliPensione
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Rebuilds the service-data state from scratch and then refreshes everything that depends on
    ''' it. The new table is assigned to C_CalcoliDatiUtili and C_DatePensionamento before
    ''' recalculating, so neither object keeps reading the discarded table.
    ''' </summary>
    Private Sub CmdAzzera_Click(sender As Object, e As EventArgs) Handles CmdAzzera.Click

        ' A fresh table of service periods, shared again by every object that reads it.
        VbAvvioPensione.CAV_TabellaDatiUtili = New CslTabellaDatiUtiliPensione
        C_CalcoliDatiUtili.C_TabellaDatiUtili = VbAvvioPensione.CAV_TabellaDatiUtili
        C_DatePensionamento.C_TabellaDatiUtili = VbAvvioPensione.CAV_TabellaDatiUtili
        ' The old calculation object is kept only long enough to copy three settings from it.
        ' Every other property of the replacement starts from the defaults of a newly constructed
        ' object.
        Dim Precedente As ClsPensione_CalcoloDatiUtili = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili
        VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili = New ClsPensione_CalcoloDatiUtili()
        ' The role period keeps the dates of the employee's data, and the percentages their cap.
        VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataInizioruolo = Precedente.DataInizioruolo
        VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataFineRuolo = Precedente.DataFineRuolo
        VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.PercentualeMassimaRetributivo = Precedente.PercentualeMassimaRetributivo
        ' The new object's table is the DatiUtiliPensione table of the shared DsCalcoli dataset,
        ' not the CslTabellaDatiUtiliPensione created above.
        VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.TabellaDatiUtili = VbAvvioPensione.DsCalcoli.DatiUtiliPensione
        ' The recalculation has to finish before CaricaDatiUtiliPensione runs, so that the reload
        ' shows the reset values.
        Ricalcola()
        CaricaDatiUtiliPensione()
    End Sub


    ''' <summary>
    ''' Shared recalculation path used after input changes.
    ''' </summary>
    Private Sub Ricalcola()
        ' Service data is recalculated first, so the date recalculation below runs on the new
        ' values.
        VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Ricalcola_InDatiUtili()
        C_DatePensionamento.RicalcolaDatePensione()

        ' The table row is rebuilt last, because it copies values from both objects just
        ' recalculated. If it ran earlier, the row would show stale figures.
        AggiornaTabellaPerDatiUtili()


    End Sub
    ''' <summary>
    ''' Prints the summary through a print-preview dialog that also lets the user choose a printer.
    ''' </summary>
    Private Sub CmdStampa_Click(sender As Object, e As EventArgs) Handles CmdStampa.Click

        ' sender is late-bound here. The click only acts while the button has focus.
        If sender.focused = False Then Exit Sub

        Try
            Dim Ie As New ClsPrintPreviewDialogSelectPrinter
            With StampaDatiUtiliPensione
                ' Printer and page settings are copied from a shared sample document, so this
                ' report uses the same printer and layout as the program's other prints.
                .PrinterSettings = VbStampaFunzioni.DocumentoCampione.PrinterSettings
                .DefaultPageSettings = VbStampaFunzioni.DocumentoCampione.DefaultPageSettings
                .DocumentName = VbAvvioPensione.DatiAnagrafe.Cognome & " " & VbAvvioPensione.DatiAnagrafe.Nome & " Dati Utili Pensione "
                ' Removing the handler before adding it keeps exactly one subscription. Without
                ' this, each extra click would attach another handler and the page would be drawn
                ' several times.
                RemoveHandler StampaDatiUtiliPensione.PrintPage, AddressOf StampaDatiUtiliPensione_StampaPagina
                AddHandler StampaDatiUtiliPensione.PrintPage, AddressOf StampaDatiUtiliPensione_StampaPagina
            End With

            ' Closing the preview does not print anything by itself. Printing happens through the
            ' PrintPage handler when the dialog drives the document.
            Ie.Document = StampaDatiUtiliPensione
            Ie.ShowDialog()
            ' The dialog is disposed only on the normal path. If ShowDialog throws, control goes
            ' to the Catch block.
            Ie.Dispose()


        Catch ex As Exception
            MostraErrore(ex, "Stampa dati utili pensione")

        End Try
    End Sub
    ''' <summary>
    ''' Draws the whole report on one page: a header block, a body built from row 0 of
    ''' TbDatiUtiliPensione, and a closing notes block. HasMorePages is never set, so the report is
    ''' always a single page.
    ''' </summary>
    Private Sub StampaDatiUtiliPensione_StampaPagina(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)

        ' VB array bounds are upper indices, so these arrays hold 36, 131 and 8 entries. The loops
        ' below read from index 1, and index 0 is never printed.
        Dim Lui_Intestazione(35) As TipoDatiStampa
        Dim Lui_DatiAnagrafici(130) As TipoDatiStampa
        Dim Lui_NotaBene(7) As TipoDatiStampa

        ' RigaC is passed ByRef-style to the body builder, which sets how many body entries the
        ' second loop prints.
        Dim RigaC As Integer = 0

        Dim I As Integer
        Dim Lei_Dati As TipoDatiStampa


        Call StampaInizioReport(Lui_Intestazione, "Dati Utili Pensione", "", e)
        ' ElementAtOrDefault(0) passes Nothing when the table has no rows, for example after
        ' AggiornaTabellaPerDatiUtili fails. The body builder then gets no data row.
        Call StampaCorpoDatiUtiliPensione(Lui_DatiAnagrafici, TbDatiUtiliPensione.AsEnumerable.ElementAtOrDefault(0), RigaC)
        Call StampaNotaBene(Lui_NotaBene, e)


        ' Prints every filled header slot. Slots that the header builder left without a name are
        ' skipped.
        For I = 1 To 35
            Lei_Dati = Lui_Intestazione(I)
            ' The string comparison is true only when Nome holds at least one character. Unset
            ' structure fields are skipped instead of being drawn as empty text.
            If Lei_Dati.Nome > "" Then
                Call StampaTestoCor(Lei_Dati, e)
            End If

        Next

        ' Only the first RigaC body entries are visited. With RigaC at 0, the loop does not run
        ' and no body is printed.
        For I = 1 To RigaC
            Lei_Dati = Lui_DatiAnagrafici(I)
            If Lei_Dati.Nome > "" Then
                Call StampaTestoCor(Lei_Dati, e)
            End If

        Next

        For I = 1 To 7
            Lei_Dati = Lui_NotaBene(I)
            If Lei_Dati.Nome > "" Then
                Call StampaTestoCor(Lei_Dati, e)
            End If

        Next


    End Sub


    ''' <summary>
    ''' Keeps the part-time flag in step across the data model, the label on FrmTabellaSup and the
    ''' recalculated table.
    ''' </summary>
    Private Sub CkPartTime_CheckedChanged(sender As Object, e As EventArgs) Handles CkPartTime.CheckedChanged

        ' Same focus guard as the other handlers. Setting Checked from code while the box is not
        ' focused changes nothing.
        If sender.focused = False Then Exit Sub

        If CkPartTime.Checked Then
            VbAvvioPensione.DatiAnagrafe.CkPartTimeP = True

            ' FrmTabellaSup is used through its default form instance. Its label shows "S" or "N"
            ' for the same flag.
            FrmTabellaSup.EtiFlagPartTime.Text = "S"
        Else
            VbAvvioPensione.DatiAnagrafe.CkPartTimeP = False

            FrmTabellaSup.EtiFlagPartTime.Text = "N"

        End If

        ' Part time affects the computed periods, so the full recalculation and table rebuild
        ' follow.
        Ricalcola()

    End Sub

    ''' <summary>
    ''' Stores the flag without recalculating. TbDatiUtiliPensione keeps its old CKOrfanodiGuerra
    ''' value until the next Ricalcola.
    ''' </summary>
    Private Sub CkOrfanoDiGuerra_CheckedChanged(sender As Object, e As EventArgs) Handles CkOrfanoDiGuerra.CheckedChanged

        If sender.focused = False Then Exit Sub

        VbAvvioPensione.DatiAnagrafe.OrfanoGuerra = CkOrfanoDiGuerra.Checked

        ' Both flags are set to 0 in the shared state after the change. The form does not run any
        ' pension calculation here.
        VbAvvioPensione.FlagCalcolaPensione = 0
        VbAvvioPensione.FlagCalcolaBuonuscita = 0

    End Sub


    ''' <summary>
    ''' One handler serves both radio buttons. Switching raises CheckedChanged on both, and the
    ''' focus guard lets only the one the user clicked act.
    ''' </summary>
    Private Sub OpzDataCessazioneCalcolata_CheckedChanged(sender As Object, e As EventArgs) Handles OpzDataCessazioneFornita.CheckedChanged, OpzDataCessazioneCalcolata.CheckedChanged

        ' When the user clicks the "calcolata" button, the "fornita" button is not focused and
        ' exits here. Only the clicked button's event continues.
        If sender.focused = False Then Exit Sub

        VbAvvioPensione.DatiAnagrafe.FlagDataCessazioneFornita = OpzDataCessazioneFornita.Checked
        ' The month and year combos are shown only when the cessation date is supplied by the
        ' user.
        AggiornaOpzioneCessazione()

        ' Only the service-data calculation is rerun. The retirement dates and TbDatiUtiliPensione
        ' are not refreshed by this handler.
        VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Ricalcola_InDatiUtili()

    End Sub

    Private Sub AggiornaOpzioneCessazione()
        If OpzDataCessazioneFornita.Checked = True Then
            CmbMeseCessazioneLavoro.Visible = True
            CmbAnnoCessazioneLavoro.Visible = True
        Else
            CmbMeseCessazioneLavoro.Visible = False
            CmbAnnoCessazioneLavoro.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Fills the cessation-year combo with seven years ending at the pension year. The function
    ''' always returns True.
    ''' </summary>
    Private Function AggiornaCmbAnnoCessazione() As Boolean

        Dim V1 As Integer
        Dim Iu As Integer
        Dim Ius As Integer


        V1 = VbAvvioPensione.DatiAnagrafe.DataPensione.Year

        CmbAnnoCessazioneLavoro.Items.Clear()
        ' Example: a DataPensione in 2024 gives Iu 2018 and Ius 2024, so the combo lists 2018 to
        ' 2024 inclusive. V1 is then reused as the loop counter.
        Iu = V1 - 6
        Ius = V1


        For V1 = Iu To Ius

            ' Str puts a leading space before non-negative numbers, and Trim removes it so the
            ' items read "2018" and not " 2018".
            CmbAnnoCessazioneLavoro.Items.Add(Trim(Str(V1)))

        Next V1

        Return True

    End Function

    ''' <summary>
    ''' Starts the system calculator as a separate process. The form does not wait for it or track
    ''' it.
    ''' </summary>
    Private Sub CmdCalcolatrice_Click(sender As Object, e As EventArgs) Handles CmdCalcolatrice.Click
        ' The integer 1 is converted to the string "1" and passed as the command-line arguments of
        ' Calc.exe.
        Dim oDefaultViewer As New System.Diagnostics.ProcessStartInfo("Calc.exe", 1)
        Process.Start(oDefaultViewer)

    End Sub
    Private Sub MtxtAnni_16_TextChanged(sender As Object, e As EventArgs)
        Dim oDefaultViewer As New System.Diagnostics.ProcessStartInfo("Calc.exe", 1)
        Process.Start(oDefaultViewer)
    End Sub

    ''' <summary>
    ''' Colours the two retirement-date labels whenever their text changes. Green means the pension
    ''' year has reached the date's year, and red means it has not.
    ''' </summary>
    Private Sub EtiDataPensioneAnticipata_TextChanged(sender As Object, e As EventArgs) Handles EtiDataPensioneAnticipata_Q100.TextChanged, EtiDataPensioneVecchiaia.TextChanged
        Try

            ' The branch is chosen by the control's Name at run time. Renaming either label in the
            ' designer would make this Select match nothing.
            Select Case sender.name

                Case "EtiDataPensioneAnticipata_Q100"
                    ' V1 stays DataErrata when the table is empty or the computed cell is null.
                    ' The year test below then decides the colour from DataErrata itself.
                    Dim V1 As Date = DataErrata
                    Try
                        If TbDatiUtiliPensione.Rows.Count > 0 Then
                            If Not IsDBNull(TbDatiUtiliPensione.Rows(0)("DataPensioneAnticipata_Q100")) Then
                                V1 = CDate(TbDatiUtiliPensione.Rows(0)("DataPensioneAnticipata_Q100"))
                            End If
                        End If

                        ' Only years are compared. Example: DataPensione in 2024 with an
                        ' earlier-of date of 2023-05-01 gives green, and an earlier-of date in
                        ' 2025 gives red. The year must also be after 1950 to count as a real
                        ' date.
                        If VbAvvioPensione.DatiAnagrafe.DataPensione.Year >= V1.Year And V1.Year > 1950 Then
                            EtiDataPensioneAnticipata_Q100.BackColor = Color.LimeGreen
                        Else


                            EtiDataPensioneAnticipata_Q100.BackColor = Color.Red
                        End If

                    Catch ex As Exception
                        MostraErrore(ex, "Aggiorna tabella per dati utili" & ex.StackTrace)
                    End Try

                Case "EtiDataPensioneVecchiaia"
                    Try
                        ' Example: a pension in December 2024 with old-age date January 2024 is
                        ' green, because both years are 2024. A pension in 2023 against an old-age
                        ' year of 2024 is red.
                        If VbAvvioPensione.DatiAnagrafe.DataPensione.Year < VbAvvioPensione.DatiAnagrafe.DataPensioneVecchiaia.Year Then

                            EtiDataPensioneVecchiaia.BackColor = Color.Red


                        Else
                            EtiDataPensioneVecchiaia.BackColor = Color.LimeGreen
                        End If

                    Catch ex As Exception
                        MostraErrore(ex, "Aggiorna tabella per dati utili" & ex.StackTrace)
                    End Try

            End Select
        Catch ex As Exception
            MostraErrore(ex, "Aggiorna tabella per dati utili" & ex.StackTrace)
        End Try

    End Sub

    ''' <summary>
    ''' Runs both for the close button and for FormClosed, so the cleanup happens however the form
    ''' is closed.
    ''' </summary>
    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click, Me.FormClosed

        FrmServiziPreruolo.CmdInserisci.Enabled = False

        ' The row filter on the shared DatiPeriodiPensione view is cleared, so other users of that
        ' view see all rows again.
        DsArcPensDip.DatiPeriodiPensione.DefaultView.RowFilter = Nothing

        Me.Close()

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Builds the schema of TbDatiUtiliPensione: years, months and days as Int16, percentages as
    ''' Single, and dates as DateTime. AggiornaTabellaPerDatiUtili and the readers of row 0 look
    ''' columns up by these names.
    ''' </summary>
    Private Sub CreaTabellaPerDatiUtili()

        ' A new DataTable is assigned each time this runs, so the columns exist only on the
        ' instance created here.
        TbDatiUtiliPensione = New DataTable("TbDatiUtiliPensione")
        Dim Dc As DataColumn
        Try


            With TbDatiUtiliPensione

                Dc = New DataColumn("CodiceDipende")
                Dc.DataType = System.Type.GetType("System.String")
                .Columns.Add(Dc)

                Dc = New DataColumn("DataImmissioneEconomica")
                Dc.DataType = System.Type.GetType("System.DateTime")
                .Columns.Add(Dc)

                Dc = New DataColumn("DataPensione")
                Dc.DataType = System.Type.GetType("System.DateTime")
                .Columns.Add(Dc)


                Dc = New DataColumn("TipoCalcoloPensione")
                Dc.DataType = System.Type.GetType("System.String")
                .Columns.Add(Dc)

                Dc = New DataColumn("TipoPensione")
                Dc.DataType = System.Type.GetType("System.String")
                .Columns.Add(Dc)

                Dc = New DataColumn("EtaAnniFineAnnoPensione")
                ' Int16 columns accept values from -32768 to 32767. A value outside that range
                ' makes the row fill in AggiornaTabellaPerDatiUtili throw.
                Dc.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Dc)

                Dc = New DataColumn("EtaMesiFineAnnoPensione")
                Dc.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Dc)

                Dc = New DataColumn("PensioneAnniFineAnno")
                Dc.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Dc)

                Dc = New DataColumn("PensioneMesiFineAnno")
                Dc.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Dc)

                Dc = New DataColumn("PartTimeCK")
                Dc.DataType = System.Type.GetType("System.Boolean")
                .Columns.Add(Dc)

                Dc = New DataColumn("PartTimeAnni")
                Dc.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Dc)

                Dc = New DataColumn("PartTimeMesi")
                Dc.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Dc)

                Dc = New DataColumn("Fine92Anni")
                Dc.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Dc)

                Dc = New DataColumn("Fine92Mesi")
                Dc.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Dc)

                Dc = New DataColumn("Fine92Perc")
                ' The percentage columns are Single. Values are stored with single precision
                ' whatever type the calculation object returns.
                Dc.DataType = System.Type.GetType("System.Single")
                .Columns.Add(Dc)

                Dc = New DataColumn("Fine95Anni")
                Dc.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Dc)

                Dc = New DataColumn("Fine95Mesi")
                Dc.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Dc)

                Dc = New DataColumn("Fine95Perc")
                Dc.DataType = System.Type.GetType("System.Single")
                .Columns.Add(Dc)

                Dc = New DataColumn("Fine97Anni")
                Dc.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Dc)

                Dc = New DataColumn("Fine97Mesi")
                Dc.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Dc)

                Dc = New DataColumn("Fine97Perc")
                Dc.DataType = System.Type.GetType("System.Single")
                .Columns.Add(Dc)

                Dc = New DataColumn("Fine2011Anni")
                Dc.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Dc)

                Dc = New DataColumn("Fine2011Mesi")
                Dc.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Dc)

                Dc = New DataColumn("Fine2011Perc")
                Dc.DataType = System.Type.GetType("System.Single")
                .Columns.Add(Dc)

                Dc = New DataColumn("DataPensioneAnni")
                Dc.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Dc)

                Dc = New DataColumn("DataPensioneMesi")
                Dc.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Dc)

                Dc = New DataColumn("DataPensionePerc")
                Dc.DataType = System.Type.GetType("System.Single")
                .Columns.Add(Dc)

                Dc = New DataColumn("EtaAnniDataPensione")
                Dc.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Dc)


                Dc = New DataColumn("EtaMesiDataPensione")
                Dc.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Dc)


                Dc = New DataColumn("AnniUtiliBuonuscita")
                Dc.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Dc)

                Dc = New DataColumn("PercentualeContributivo")
                Dc.DataType = System.Type.GetType("System.Single")
                .Columns.Add(Dc)

                Dc = New DataColumn("DataPensioneVecchiaia")
                Dc.DataType = System.Type.GetType("System.DateTime")
                .Columns.Add(Dc)

                Dc = New DataColumn("DataPensioneAnticipata")
                Dc.DataType = System.Type.GetType("System.DateTime")
                .Columns.Add(Dc)

                Dc = New DataColumn("DataPensioneQ100")
                Dc.DataType = System.Type.GetType("System.DateTime")
                .Columns.Add(Dc)

                ' This expression column and the next one reference DataPensioneQ100 and
                ' DataPensioneAnticipata. Both of those columns must be added first, or adding
                ' this column throws.
                Dc = New DataColumn("TipoDataPensioneAnticipata_Q100")
                Dc.DataType = System.Type.GetType("System.String")

                ' Gives 'Q' when the Quota 100 date is strictly earlier, otherwise 'F'. Example:
                ' Q100 2023-03-01 and anticipata 2024-06-01 give 'Q'. Equal dates give 'F'.
                Dc.Expression = " IIF( DataPensioneQ100 < DataPensioneAnticipata, 'Q', 'F')"
                .Columns.Add(Dc)

                ' Holds the earlier of the two dates, computed by the table itself. The Q100 label
                ' handler reads this column from row 0.
                Dc = New DataColumn("DataPensioneAnticipata_Q100")
                Dc.DataType = System.Type.GetType("System.DateTime")
                Dc.Expression = " IIF( DataPensioneQ100 < DataPensioneAnticipata, DataPensioneQ100, DataPensioneAnticipata)"
                .Columns.Add(Dc)

                Dc = New DataColumn("CKOrfanodiGuerra")
                Dc.DataType = System.Type.GetType("System.Boolean")
                .Columns.Add(Dc)
                Dc = New DataColumn("AnniRuoloPensione")
                Dc.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Dc)

                Dc = New DataColumn("MesiRuoloPensione")
                Dc.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Dc)

                Dc = New DataColumn("GiorniRuoloPensione")
                Dc.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Dc)


                Dc = New DataColumn("AnniTotaliPensione")
                Dc.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Dc)

                Dc = New DataColumn("MesiTotaliPensione")
                Dc.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Dc)

                Dc = New DataColumn("GiorniTotaliPensione")
                Dc.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Dc)

                Dc = New DataColumn("AnniTotaliBuonuscita")
                Dc.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Dc)

                Dc = New DataColumn("MesiTotaliBuonuscita")
                Dc.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Dc)

                Dc = New DataColumn("GiorniTotaliBuonuscita")
                Dc.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Dc)

                Dc = New DataColumn("AnniTotaliPensioneConCumulo")
                Dc.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Dc)

                Dc = New DataColumn("MesiTotaliPensioneConCumulo")
                Dc.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Dc)

                Dc = New DataColumn("GiorniTotaliPensioneConCumulo")
                Dc.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Dc)

            End With


        Catch ex As Exception
            MostraErrore(ex, "Crea tebella dati Utili" & ex.StackTrace)

        End Try

    End Sub


    ''' <summary>
    ''' Clears TbDatiUtiliPensione and rebuilds it as exactly one row from the current calculation
    ''' results. The function returns True on success and False if filling the row fails.
    ''' </summary>
    Private Function AggiornaTabellaPerDatiUtili()

        Try
            ' Clearing first keeps the table at one row. Without it, each recalculation would
            ' append another row, and readers of row 0 would see the oldest figures.
            TbDatiUtiliPensione.Clear()

        Catch ex As Exception
            MostraErrore(ex, "Aggiorna tabella per dati utili" & ex.StackTrace)
        End Try

        Try
            With TbDatiUtiliPensione
                Dim Nr As DataRow
                Dim V1 As String = "C0"

                ' The row is filled completely before Rows.Add. If any assignment throws, no row
                ' is added and the table stays empty.
                Nr = .NewRow()



                With Nr
                    .Item("CodiceDipende") = VbAvvioPensione.DatiAnagrafe.CodiceDipende
                    ' Dates that do not pass these checks are not written, so their cells stay
                    ' DBNull and the expression columns work from whatever dates are present.
                    If C_DatePensionamento.DataPensioneVecchiaia > DataErrata Then
                        .Item("DataPensioneVecchiaia") = C_DatePensionamento.DataPensioneVecchiaia
                    End If
                    If C_DatePensionamento.DataPensioneAnticipata > #1/1/1950# Then
                        .Item("DataPensioneAnticipata") = C_DatePensionamento.DataPensioneAnticipata
                    End If
                    If C_DatePensionamento.DataPensioneQuota100 > #1/1/1950# Then
                        .Item("DataPensioneQ100") = C_DatePensionamento.DataPensioneQuota100
                    End If

                    ' Date, type name and type code are written without any check.
                    .Item("DataPensione") = VbAvvioPensione.DatiAnagrafe.DataPensione
                    .Item("TipoPensione") = VbAvvioPensione.DatiAnagrafe.NomeTipoPensione
                    .Item("TipoCalcoloPensione") = VbAvvioPensione.DatiAnagrafe.CodiceTipoCalcoloPensione

                    ' A zero year or month count at year end is left as DBNull, not stored as 0.
                    If VbAvvioPensione.CAV_Eta.AnniFineAnno > 0 Then .Item("EtaAnniFineAnnoPensione") = VbAvvioPensione.CAV_Eta.AnniFineAnno
                    If VbAvvioPensione.CAV_Eta.MesiFineAnno > 0 Then .Item("EtaMesiFineAnnoPensione") = VbAvvioPensione.CAV_Eta.MesiFineAnno
                    .Item("EtaAnniDataPensione") = VbAvvioPensione.CAV_Eta.Anni
                    .Item("EtaMesiDataPensione") = VbAvvioPensione.CAV_Eta.Mesi

                    .Item("CKOrfanodiGuerra") = VbAvvioPensione.DatiAnagrafe.OrfanoGuerra
                    .Item("AnniRuoloPensione") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.AnniRuoloPensione
                    .Item("MesiRuoloPensione") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.MesiRuoloPensione
                    .Item("GiorniRuoloPensione") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.GiorniRuoloPensione
                    .Item("AnniTotaliPensione") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.AnniPensione_DataPensione
                    .Item("MesiTotaliPensione") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.MesiPensione_Datapensione
                    .Item("GiorniTotaliPensione") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.GiorniPensione_DataPensione
                    .Item("AnniTotaliPensioneConCumulo") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.AnniPensioneConCumulo_Datapensione
                    .Item("MesiTotaliPensioneConCumulo") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.MesiPensioneConCumulo_Datapensione
                    .Item("GiorniTotaliPensioneConCumulo") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.GiorniPensioneConCumulo_DataPensione
                    .Item("PensioneAnniFineAnno") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.PensioneAnniFineAnno
                    .Item("PensioneMesiFineAnno") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.PensioneMesiFineAnno

                    .Item("PartTimeCK") = VbAvvioPensione.DatiAnagrafe.CkPartTimeP
                    ' Negative part-time counts are left as DBNull. Zero is stored.
                    If VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.PartTimeAnni >= 0 Then .Item("PartTimeAnni") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.PartTimeAnni
                    If VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.PartTimeMesi >= 0 Then .Item("PartTimeMesi") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.PartTimeMesi


                    ' Each period block is gated on a single field: the years for 1992, 1995 and
                    ' 2011, and the percentage for 1997 and the pension date. When the gate fails,
                    ' all three cells of that block stay DBNull.
                    If VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine92Anni >= 0 Then
                        .Item("Fine92Anni") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine92Anni
                        .Item("Fine92Mesi") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine92Mesi

                        .Item("Fine92Perc") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine92Perc

                    End If

                    If VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine95Anni >= 0 Then
                        .Item("Fine95Anni") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine95Anni
                        .Item("Fine95Mesi") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine95Mesi
                        .Item("Fine95Perc") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine95Perc


                    End If

                    ' The 1997 block is gated on the percentage, not on the year count.
                    If VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine97Perc >= 0 Then

                        .Item("Fine97Anni") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine97Anni
                        .Item("Fine97mesi") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine97Mesi
                        .Item("Fine97Perc") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine97Perc

                    End If


                    If VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine2011Anni >= 0 Then
                        .Item("Fine2011Anni") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine2011Anni
                        .Item("Fine2011Mesi") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine2011Mesi
                        .Item("Fine2011Perc") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Fine2011Perc

                    End If

                    ' Like the 1997 block, the pension-date block depends only on its percentage
                    ' being non-negative.
                    If VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataPensionePerc >= 0 Then
                        .Item("DataPensioneAnni") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataPensioneAnni
                        .Item("DataPensioneMesi") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataPensioneMesi
                        .Item("DataPensionePerc") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.DataPensionePerc

                    End If


                    .Item("PercentualeContributivo") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.PercentualeContributivo

                    ' This assignment replaces the code written into TipoCalcoloPensione earlier,
                    ' so the row keeps NomeTipoCalcoloPensione.
                    .Item("TipoCalcoloPensione") = VbAvvioPensione.DatiAnagrafe.NomeTipoCalcoloPensione
                    .Item("AnniUtiliBuonuscita") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.AnniUtiliBuonuscita
                    .Item("AnniTotaliBuonuscita") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.AnniTotaliBuonuscita
                    .Item("MesiTotaliBuonuscita") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.MesiTotaliBuonuscita
                    .Item("GiorniTotaliBuonuscita") = VbAvvioPensione.DatiAnagrafe.C_Pensione_CalcoliDatiUtili.GiorniTotaliBuonuscita

                End With
                ' Adding the row makes it row 0, which the label colour handler and the print
                ' handler read.
                .Rows.Add(Nr)

            End With



        Catch ex As Exception
            ' On a conversion or lookup error, the user sees the message and the table is left
            ' cleared with no rows.
            MostraErrore(ex, "Aggiorna riga Dati utili" & ex.StackTrace)
            Return False

        End Try
        ' Callers such as Ricalcola ignore this result and rely on the table contents instead.
        Return True
    End Function

End Class
