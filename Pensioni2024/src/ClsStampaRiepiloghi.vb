' Builds and previews a three-page printout of an employee's career reconstruction. Setting
' Nometabella picks the report and copies printer and page settings from
' VbStampaFunzioni.DocumentoCampione into a PrintDocument. It then hooks the page handler and
' opens a preview dialog, with StampaEffettuata and DatoErrore recording the outcome. The page
' handler keeps its page counter in a Static local, so each job runs pages 1 to 3 in order. A
' separate function lays a header and one row per DataRow of a salary table into a grid of
' TipoDatiStampa cells, stopping at a bottom limit.
Imports System.Drawing.Printing
Public Class ClsStampaRiepiloghi

    ''' <summary>
    ''' Sentinel date: page 1 treats a reconstruction date on or before it as unset and falls back
    ''' to the confirmation date.
    ''' </summary>
    Friend DataErrata As Date = #1/1/1900#

    Private StampaTabella As New Printing.PrintDocument

    ''' <summary>
    ''' Page 2 reads this as its data source, so it must be filled before Nometabella is set,
    ''' because setting that property prints at once.
    ''' </summary>
    Friend TabellaDati As New DataTable

    Private frmAnteprima As New ClsPrintPreviewDialogSelectPrinter

    Private frmAnteprimaRic As New PrintPreviewDialog


    Private _Nometabella As String
    ''' <summary>
    ''' Prefix put before the exception message when StampaTab fails.
    ''' </summary>
    Private _DatoErrore As String = "Stampa Ricostruzione: "
    ''' <summary>
    ''' Setting this runs the whole preview synchronously and stores the result in StampaEffettuata.
    ''' Only "StampaRicostruzioneCarriera" is accepted; any other value gives False with DatoErrore
    ''' set.
    ''' </summary>
    Friend WriteOnly Property Nometabella() As String
        Set(ByVal value As String)
            _Nometabella = value
            StampaEffettuata = StampaTab()
        End Set
    End Property


    Friend StampaEffettuata As Boolean = False
    Friend ValoreErrato As Integer = -1000
    Friend DatoErrore As String = ""

    Private Font8 As New Font("Arial", 8, FontStyle.Regular)
    Private Font9 As New Font("Arial", 9, FontStyle.Regular)
    Private Font9B As New Font("Arial", 9, FontStyle.Bold)
    Private Font9I As New Font("Arial", 9, FontStyle.Italic)
    Private Font10 As New Font("Arial", 10, FontStyle.Regular)
    Private Font10I As New Font("Arial", 10, FontStyle.Italic)
    Private Font10IB As New Font("Arial", 10, FontStyle.Regular)
    Private Font14 As New Font("Arial", 14, FontStyle.Regular)
    Private Font14I As New Font("Arial", 14, FontStyle.Italic)
    Private Font14BI As New Font("Arial", 14, FontStyle.Bold Or FontStyle.Italic)

    Private PennaCor As New Pen(Color.Black, 0.05)


    ''' <summary>
    ''' Line heights are read once from the fonts when the instance is created; Altezza10 comes from
    ''' the italic 10-point font.
    ''' </summary>
    Private Altezza8 As Integer = Font8.Height
    Private Altezza9 As Integer = Font9.Height
    Private Altezza10 As Integer = Font10I.Height


    ''' <summary>
    ''' Returns True once the preview dialog closes, whatever the user did in it. ShowDialog blocks
    ''' until then, and the PrintPage handler runs inside that call.
    ''' </summary>
    Private Function StampaTab() As Boolean
        Try

            With StampaTabella
                ' Settings are copied from the shared sample document on each call, so the
                ' printout uses the printer and page choices made there.
                .PrinterSettings = VbStampaFunzioni.DocumentoCampione.PrinterSettings
                .DefaultPageSettings = VbStampaFunzioni.DocumentoCampione.DefaultPageSettings

                Select Case _Nometabella
                    Case "StampaRicostruzioneCarriera"
                        .DocumentName = DatiAnagrafe.Cognome & " " & DatiAnagrafe.Nome & " Stampa Ricostruzione Carriera"
                        ' Removing before adding keeps exactly one handler attached when the
                        ' property is set again on the same instance; otherwise each PrintPage
                        ' event would draw the page once per earlier call.
                        RemoveHandler StampaTabella.PrintPage, AddressOf StampaRicostruzioneCarriera_StampaPagina
                        AddHandler StampaTabella.PrintPage, AddressOf StampaRicostruzioneCarriera_StampaPagina

                    Case Else
                        DatoErrore = "NomeTabella errata"
                        Return False
                End Select
            End With
            frmAnteprima.Document = StampaTabella
            frmAnteprima.ShowDialog()


        Catch ex As Exception
            ' Exceptions return False and record the message in DatoErrore.
            DatoErrore = _DatoErrore & ex.Message
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Fills DatiStampa with a header row at index 1 and one row per DataRow from index 2, using
    ''' columns 1 to 13, so the caller must size the array for that. IndiceCor returns how many data
    ''' rows were placed, including the one that reached YFIN. Returns False after showing an error
    ''' if anything outside a single cell fails.
    ''' </summary>
    Private Function BakStampaCorpoRiepilogoImportiStipendi_StampaPagina _
            (ByRef DatiStampa(,) As VbStampaFunzioni.TipoDatiStampa, DatiPreRuolo As DataTable,
             ByRef IndiceCor As Integer,
             ByRef YIN As Integer, YFIN As Integer, e As PrintPageEventArgs) As Boolean
        ' Y1 is the row step: data rows advance by Altezza8, and the header advances by twice
        ' that.
        Dim Y1 As Integer = Altezza8
        Dim BaseAreaStampa As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
        Dim Posizione As New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)
        Dim PosXFin As Integer = VbStampaFunzioni.FoglioStampa.PosiXFIn
        Dim PosYFin As Integer = VbStampaFunzioni.FoglioStampa.PosiYFin

        Dim PosX1 As Integer = Posizione.X


        Dim j As Integer
        ' Indices run 1 to 13. Index 13 gets no name, text or width, so it adds 0 to the total and
        ' sits at the right edge of column 12.
        Dim NCampiTabella As Integer = 13
        Dim NomeColonne(NCampiTabella) As String
        Dim DescColonne(NCampiTabella) As String
        Dim TipoColonna(NCampiTabella) As VbStampaFunzioni.TipoDatiStampa
        Dim LarghezzaColonne(NCampiTabella) As Integer
        Dim LarghezzaColonneTot As Integer = 0
        Dim PosiColonneX(NCampiTabella) As Integer

        DescColonne(1) = "Data Corrente"
        DescColonne(2) = "Motivazione"
        DescColonne(3) = "Classe Stip"
        DescColonne(4) = "Scatti Stip"
        DescColonne(5) = "Stipendio"
        DescColonne(6) = "Contingenza"
        DescColonne(7) = "Retribuz Profess."
        DescColonne(8) = "Vacanza"
        DescColonne(9) = "AdPersonam"
        DescColonne(10) = "Importo Scatti Stip"
        DescColonne(11) = "Aumento"
        DescColonne(12) = "Totale"

        NomeColonne(1) = "DataCorrente"
        NomeColonne(2) = "C_Motivazione"
        NomeColonne(3) = "NomeClasseStip"
        NomeColonne(4) = "PosizioneStipendio"
        NomeColonne(5) = "Stipendio"
        NomeColonne(6) = "Contingenza"
        NomeColonne(7) = "Funzione"
        NomeColonne(8) = "Vacanza"
        NomeColonne(9) = "AdPersonam"
        NomeColonne(10) = "ImportoScattostip"
        NomeColonne(11) = "Aumento"
        NomeColonne(12) = "Totale"


        ' The arguments add up to 265 across the twelve columns, and the table is centred on their
        ' converted sum.
        LarghezzaColonne(1) = CInt(VBGenerali.TrasformainCentPollici(25))
        LarghezzaColonne(2) = CInt(VBGenerali.TrasformainCentPollici(45))
        LarghezzaColonne(3) = CInt(VBGenerali.TrasformainCentPollici(15))
        LarghezzaColonne(4) = CInt(VBGenerali.TrasformainCentPollici(15))
        LarghezzaColonne(5) = CInt(VBGenerali.TrasformainCentPollici(20))
        LarghezzaColonne(6) = CInt(VBGenerali.TrasformainCentPollici(20))
        LarghezzaColonne(7) = CInt(VBGenerali.TrasformainCentPollici(20))
        LarghezzaColonne(8) = CInt(VBGenerali.TrasformainCentPollici(20))
        LarghezzaColonne(9) = CInt(VBGenerali.TrasformainCentPollici(20))
        LarghezzaColonne(10) = CInt(VBGenerali.TrasformainCentPollici(20))
        LarghezzaColonne(11) = CInt(VBGenerali.TrasformainCentPollici(20))
        LarghezzaColonne(12) = CInt(VBGenerali.TrasformainCentPollici(25))

        For j = 1 To NCampiTabella
            LarghezzaColonneTot += LarghezzaColonne(j)
        Next

        ' Centres the table: with BaseAreaStampa 800, a total width of 700 and PosX1 50, column 1
        ' starts at 50 + 50 = 100. A start below 0 is clamped to 10.
        PosiColonneX(1) = CInt(PosX1 + (BaseAreaStampa - LarghezzaColonneTot) / 2)
        If PosiColonneX(1) < 0 Then PosiColonneX(1) = 10

        ' Each column starts where the previous one ends, so the columns touch without gaps.
        For j = 2 To NCampiTabella
            PosiColonneX(j) = CInt(PosiColonneX(j - 1) + LarghezzaColonne(j - 1))
        Next

        Dim Riga As Integer = 1 ' indica la riga del foglio di stampa
        Dim Y As Integer = YIN + Y1
        ' Header cells use double row height, and Y then advances by two row steps.
        Dim Altezza As Integer = 2
        For j = 1 To NCampiTabella
            With DatiStampa(j, Riga)
                .Nome = "Nome"
                .Testo = DescColonne(j)
                .Font = Font8
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = Altezza
                .Larghezza = LarghezzaColonne(j)
                .LarghezzaF = LarghezzaColonne(j)
                .AllineamentoF = StringAlignment.Center
                .PosiX = PosiColonneX(j)
                .PosiY = Y
            End With
        Next
        Y += Y1 * Altezza
        Riga += 1
        IndiceCor = 0
        Try
            ' Starts at Far. Column 1 never sets its own alignment, so it inherits the value left
            ' by the previous cell, which is Far after the numeric columns.
            Dim AllineamentoCor As StringAlignment = StringAlignment.Far
            For Each row As DataRow In DatiPreRuolo.Rows
                IndiceCor += 1

                For j = 1 To NCampiTabella
                    ' A failing cell, such as a null or non-numeric value in a numeric column, is
                    ' skipped and keeps whatever DatiStampa already held; the row still advances.
                    Try


                        Select Case j
                            Case 1
                                DatiStampa(j, Riga).Testo = row(NomeColonne(j))
                            Case 2
                                DatiStampa(j, Riga).Testo = row(NomeColonne(j))
                                AllineamentoCor = StringAlignment.Near
                            Case 3
                                DatiStampa(j, Riga).Testo = row(NomeColonne(j))
                                AllineamentoCor = StringAlignment.Center
                            Case 4
                                DatiStampa(j, Riga).Testo = row(NomeColonne(j))
                                AllineamentoCor = StringAlignment.Center
                            Case 5, 6, 7, 8, 9, 10, 11, 12
                                ' Columns 5 to 12 are converted to Decimal and shown with two
                                ' decimals and group separators in the current culture, so 1234.5
                                ' becomes "1,234.50" under en-US.
                                Dim numero As Decimal = row(NomeColonne(j))
                                DatiStampa(j, Riga).Testo = numero.ToString("N2")
                                AllineamentoCor = StringAlignment.Far
                        End Select

                        With DatiStampa(j, Riga)
                            .Nome = DescColonne(j)
                            .Font = Font8
                            .Coloretesto = Brushes.Black
                            .PennaRettangolo = PennaCor
                            .PennaTesto = PennaCor
                            .ColoreRettangolo = Brushes.Black
                            .ColoraRettangolo = False
                            .DisegnaRettangolo = True
                            .RapportoAltezzaRiga = 1
                            .Larghezza = LarghezzaColonne(j)
                            .LarghezzaF = LarghezzaColonne(j)
                            .AllineamentoF = AllineamentoCor
                            .PosiX = PosiColonneX(j)
                            .PosiY = Y
                        End With


                    Catch ex As Exception
                    End Try
                Next
                Riga += 1
                Y += Y1
                ' Filling stops after the first row whose step passes YFIN, and that row is
                ' already stored.
                If Y > YFIN Then
                    Exit For
                End If
            Next
        Catch ex As Exception
            VBGenerali.MostraErrore(ex)
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Draws one page per call. The page number lives in a Static local kept per instance between
    ''' calls, so pages come out as 1, 2, 3 and then return to 1 for the next job. Each page selects
    ''' its data and draws three horizontal lines at fixed offsets. It then draws every named cell
    ''' of the descriptive, line, table and DatiRiCar arrays, followed by the page number.
    ''' </summary>
    Private Sub StampaRicostruzioneCarriera_StampaPagina(sender As Object, e As PrintPageEventArgs)
        Dim DatiDescrittivi() As VbStampaFunzioni.TipoDatiStampa = Nothing
        Try
            Static NumeroPagina As Integer = 1
            Static ContaPagine As Integer = 1
            ' Keeps the counter in the range 1 to 3 if it ever passes 3.
            If NumeroPagina > 3 Then
                NumeroPagina = 1
            End If
            Dim ContaPagineCor As Integer
            If NumeroPagina = 3 Then
                ContaPagineCor = 0
            End If

            Dim XE As Integer = VbStampaFunzioni.FoglioStampa.MargineSinistro
            Dim XEF As Integer = VbStampaFunzioni.FoglioStampa.MargineSinistro + VbStampaFunzioni.FoglioStampa.BaseAreaStampa
            Dim YE As Integer = VbStampaFunzioni.FoglioStampa.MargineSuperiore
            Dim YEF As Integer = VbStampaFunzioni.FoglioStampa.MargineInferiore
            Dim Linea As Integer



            With StampaTabella
                ' Reapplied on every page so each page uses the sample document's current page
                ' settings.
                .DefaultPageSettings = VbStampaFunzioni.DocumentoCampione.DefaultPageSettings
            End With


            ' Cells whose Nome is still empty are skipped when drawing.
            Dim DatiRiCar(7) As VbStampaFunzioni.TipoDatiStampa
            Dim DatiLin(2) As VbStampaFunzioni.TipoDatiStampa
            Dim DatiTabRic(2, 2) As VbStampaFunzioni.TipoDatiStampa
            Dim YIn As Integer = VbStampaFunzioni.FoglioStampa.PosiYIn + 180
            Dim YFin As Integer = VbStampaFunzioni.FoglioStampa.PosiYFin - 10
            Dim ColTab As Integer = 2
            Dim RigTab As Integer = 1
            Dim RigaTab As Integer = 0
            Dim NroRighe As Integer
            If NumeroPagina = 1 Then

                ReDim DatiDescrittivi(20)
                Dim DatiCarriera As New DataTable
                Dim DataCalc As Date = CDate(VbAvvioPensione.DatiAnagrafe.C_Carriera.DataCalcoloRicostruzione)
                ' Falls back to the confirmation date when the reconstruction date is unset,
                ' meaning on or before DataErrata.
                If DataCalc <= DataErrata Then
                    DataCalc = VbAvvioPensione.DatiAnagrafe.C_Carriera.DataConfermainruolo
                End If
                Dim AnnoCarr As Integer = VBGenerali.TrovaAnnoPerData(DataCalc, Nothing, Nothing, Nothing, "")
                ' DataView filter expressions need date literals between # in month/day/year
                ' order, hence the invariant format: 5 March 2024 becomes #3/05/2024#. Only rows
                ' starting before DataCalc are kept.
                VbAvvioPensione.DsCarriera.DatiUtiliPreruolo.DefaultView.RowFilter = "CodiceDipende = '" & DatiAnagrafe.CodiceDipende & _
                                                                                     "' and " & _
                                                                                     "  C_DataInizio < #" & DataCalc.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"


                ' ToTable copies the filtered rows into a new table, so later filters on the same
                ' view do not change it.
                DatiCarriera = VbAvvioPensione.DsCarriera.DatiUtiliPreruolo.DefaultView.ToTable
                ColTab = 5
                ' The table grid has 5 columns and 8 more rows than the data, so 12 rows give
                ' DatiTabRic(5, 20).
                RigTab = DatiCarriera.Rows.Count + 8

                ReDim DatiTabRic(ColTab, RigTab)
                StampaLinea(DatiLin(0), VbStampaFunzioni.FoglioStampa.PosiYIn + 55)
                StampaLinea(DatiLin(1), VbStampaFunzioni.FoglioStampa.PosiYIn + 180)
                StampaLinea(DatiLin(2), VbStampaFunzioni.FoglioStampa.PosiYFin - 10)
                ' Rows that fit between the second and third lines. The "/" gives a Double that is
                ' rounded to Integer, so a 705-unit gap with Altezza9 of 14 gives 50.
                NroRighe = (DatiLin(2).PosiY - DatiLin(1).PosiY) / Altezza9
                ' solo se ho da stampare la prima pagina
                Try

                Catch ex As Exception
                    VBGenerali.ShowError()
                End Try

            ElseIf NumeroPagina = 2 Then
                Try
                    ReDim DatiDescrittivi(15)
                    Dim DatiCarriera As New DataTable
                    VbAvvioPensione.DsCarriera.DatiUtiliPreruolo.DefaultView.RowFilter = "CodiceDipende = '" & DatiAnagrafe.CodiceDipende & "'"
                    ' Page 2 takes its data from TabellaDati rather than from the filtered view.
                    DatiCarriera = TabellaDati
                    StampaLinea(DatiLin(0), VbStampaFunzioni.FoglioStampa.PosiYIn + 55)
                    StampaLinea(DatiLin(1), VbStampaFunzioni.FoglioStampa.PosiYIn + 180)
                    StampaLinea(DatiLin(2), VbStampaFunzioni.FoglioStampa.PosiYFin - 10)
                    NroRighe = (DatiLin(2).PosiY - DatiLin(1).PosiY) / Altezza9

                Catch ex As Exception
                    VBGenerali.MostraErrore(ex, "Pagina2")
                    VBGenerali.ShowError()
                End Try
            ElseIf NumeroPagina = 3 Then
                Try
                    ReDim DatiDescrittivi(15)
                    Dim DatiCarriera As New DataTable
                    VbAvvioPensione.DsCarriera.DatiUtiliPreruolo.DefaultView.RowFilter = "CodiceDipende = '" & DatiAnagrafe.CodiceDipende & "'"
                    ' Page 3 copies every row for this employee, with no date limit.
                    DatiCarriera = VbAvvioPensione.DsCarriera.DatiUtiliPreruolo.DefaultView.ToTable
                    StampaLinea(DatiLin(0), VbStampaFunzioni.FoglioStampa.PosiYIn + 55)
                    StampaLinea(DatiLin(1), VbStampaFunzioni.FoglioStampa.PosiYIn + 180)
                    StampaLinea(DatiLin(2), VbStampaFunzioni.FoglioStampa.PosiYFin - 10)
                    NroRighe = (DatiLin(2).PosiY - DatiLin(1).PosiY) / Altezza9

                Catch ex As Exception
                    VBGenerali.MostraErrore(ex, "Pagina3")
                    VBGenerali.ShowError()
                End Try

            Else
                ' Ends the job and resets the counter.
                e.HasMorePages = False
                NumeroPagina = 1
                Exit Sub
            End If


            For Each maTip As VbStampaFunzioni.TipoDatiStampa In DatiDescrittivi
                ' VB string comparison treats Nothing as "", so unset cells fail this test and are
                ' not drawn.
                If maTip.Nome > "" Then
                    VbStampaFunzioni.StampaTestoCor(maTip, e)
                End If
            Next
            ' All three lines are drawn without a name check.
            For Each maTip As VbStampaFunzioni.TipoDatiStampa In DatiLin
                VbStampaFunzioni.StampaTestoCor(maTip, e)
            Next

            Dim IndiceCor As Integer = 0
            Dim maTi As VbStampaFunzioni.TipoDatiStampa
            Dim Stringa As String
            ' For Each walks the 2D array in storage order. A failing cell is reported with its
            ' 1-based position, and the remaining cells still draw.
            For Each maTi In DatiTabRic
                Try
                    IndiceCor += 1

                    If maTi.Nome > "" Then
                        If maTi.Testo > "" Then
                            Stringa = maTi.Testo
                        End If
                        VbStampaFunzioni.StampaTestoCor(maTi, e)

                    End If
                Catch ex As Exception
                    VBGenerali.MostraErrore(ex, IndiceCor.ToString)
                End Try
            Next
            For Each maTi In DatiRiCar

                If maTi.Nome > "" Then
                    VbStampaFunzioni.StampaTestoCor(maTi, e)

                End If
            Next

            ' stampo il numero di pagina in basso
            If NumeroPagina <= 3 Then
                Dim YP As Single
                Dim XP As Integer
                ' The page number sits at fixed offsets from the start of the print area.
                YP = VbStampaFunzioni.FoglioStampa.PosiYIn + VBGenerali.TrasformainCentPollici(278)
                XP = VbStampaFunzioni.FoglioStampa.PosiXIn + VBGenerali.TrasformainCentPollici(160)

                e.Graphics.DrawString("Pagina n." & NumeroPagina, Font9B, Brushes.Black, XP, YP)
            End If


            ' Pages 1 and 2 ask for another page. Page 3 ends the job and resets to 1, so a print
            ' started from the preview begins again at page 1.
            If NumeroPagina < 3 Then
                NumeroPagina += 1
                e.HasMorePages = True

            Else
                e.HasMorePages = False
                NumeroPagina = 1
            End If
        Catch ex As Exception
            ' On failure HasMorePages is never set to True, so the job ends on this page and the
            ' counter stays where it was for the next job.
            MostraErrore(ex, "Stampa Ricostruzione " & ex.StackTrace)
        End Try
    End Sub


End Class
