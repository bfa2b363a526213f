' Prints a multi-page report for one record, using DatiAnagrafe, DsCarriera, Carriera and the
' TabellaDati field, and shows it in a modal preview dialog. Assigning Nometabella starts
' everything: StampaTab configures StampaTabella, attaches
' StampaRicostruzioneCarriera_StampaPagina to PrintPage and shows the preview, and each rendering
' of the document raises PrintPage once per page. The handler keeps its page number and the next
' salary row in Static locals and chooses the page content from the page number. The header and
' first two body helpers fill arrays of VbStampaFunzioni.TipoDatiStampa that the handler draws
' with StampaTestoCor. The development and salary helpers draw their rows directly instead.
Imports Pensioni_2024.VbStampaFunzioni

Public Class ClsStampaRicostruzione
    ''' <summary>
    ''' Sentinel date. Every date test in this class treats a value on or before 1 January 1900 as
    ''' not set, and then falls back to another date or prints a blank or a placeholder instead.
    ''' </summary>
    Friend DataErrata As Date = #1/1/1900#
    ''' <summary>
    ''' The single document this instance prints. Its printer and page settings are taken from
    ''' VbStampaFunzioni.DocumentoCampione on every Nometabella assignment, and its page settings
    ''' again at the start of every page.
    ''' </summary>
    Private StampaTabella As New Drawing.Printing.PrintDocument
    ''' <summary>
    ''' Page 2 passes this table to StampaCorpoRicostruzione_CalcoloRicostruzione, and page 3 prints
    ''' one line per row of it, reading DataCorrente, C_NomeMotivazione, NomeClasseStip, ScattoStip
    ''' and the Anni/Mesi Giuridici/Economici columns. It must be filled before Nometabella is
    ''' assigned, because rendering happens during that assignment.
    ''' </summary>
    Friend TabellaDati As New DataTable
    Private frmAnteprima As New ClsPrintPreviewDialogSelectPrinter
    Private frmAnteprimaRic As New PrintPreviewDialog

    Private _Nometabella As String

    ''' <summary>
    ''' Source of the AnniPreruolo, AnniRuolo, classe and date figures used by the three body
    ''' helpers. It has to be set before Nometabella is assigned. The header helpers read
    ''' DatiAnagrafe instead.
    ''' </summary>
    Friend Carriera As ClsAnagrafe

    ''' <summary>
    ''' Fonts and pen are created once per instance and shared by every page. Font14BI is used for
    ''' the title, Font9, Font9B and Font9I for header fields and text lines, and Font8 for the
    ''' cells of the preruolo and salary tables.
    ''' </summary>
    Private Font8 As Font = New Font("Arial", 8, FontStyle.Regular)
    Private Font9 As Font = New Font("Arial", 9, FontStyle.Regular)
    Private Font9B As Font = New Font("Arial", 9, FontStyle.Bold)
    Private Font9I As Font = New Font("Arial", 9, FontStyle.Italic)
    Private Font14 As Font = New Font("Arial", 14, FontStyle.Regular)
    Private Font14I As Font = New Font("Arial", 14, FontStyle.Italic)
    Private Font14BI As Font = New Font("Arial", 14, FontStyle.Bold Or FontStyle.Italic)
    ''' <summary>
    ''' Thin black pen used by every entry, as both PennaRettangolo and PennaTesto, and by the
    ''' header frame.
    ''' </summary>
    Private PennaCor As Pen = New Pen(Color.Black, 0.05)
    ''' <summary>
    ''' Line heights are read from the fonts when the instance is built. Every vertical step and row
    ''' height below is a multiple of Altezza8 or Altezza9.
    ''' </summary>
    Private Altezza8 As Integer = Font8.Height
    Private Altezza9 As Integer = Font9.Height
    Private _DatoErrore As String = "Stampa Ricostruzione: "

    ''' <summary>
    ''' Result of the last Nometabella assignment. It is True once the preview dialog has closed,
    ''' and False for an unrecognised name or when an exception escaped while setting up or showing
    ''' the preview. Exceptions while drawing pages are caught inside the page handler and do not
    ''' change it.
    ''' </summary>
    Friend StampaEffettuata As Boolean = False
    Friend ValoreErrato As Integer = -1000

    ''' <summary>
    ''' Set only for an unrecognised Nometabella value; nothing here resets it on a later successful
    ''' assignment.
    ''' </summary>
    Friend DatoErrore As String = ""

    ''' <summary>
    ''' Write-only trigger. Setting it stores the name and runs the whole print preview
    ''' synchronously, so the assignment returns only after the preview dialog is closed.
    ''' </summary>
    Friend WriteOnly Property Nometabella As String
        Set(ByVal value As String)
            _Nometabella = value
            ' StampaTab is called here, so StampaEffettuata reflects this assignment as soon as
            ' the setter returns.
            StampaEffettuata = StampaTab()
        End Set
    End Property

    ''' <summary>
    ''' Prepares StampaTabella for the named report and shows it in the preview dialog. Returns
    ''' False without showing anything when the name is not recognised or an exception occurs, and
    ''' True after the dialog closes.
    ''' </summary>
    Private Function StampaTab() As Boolean

        Try
            With StampaTabella
                ' Printer and default page settings come from the shared sample document, so the
                ' printer and paper chosen there apply to this report too.
                .PrinterSettings = VbStampaFunzioni.DocumentoCampione.PrinterSettings
                .DefaultPageSettings = VbStampaFunzioni.DocumentoCampione.DefaultPageSettings
                ' Only "StampaRicostruzioneCarriera" is handled. Any other name sets DatoErrore
                ' and returns before the preview opens, leaving the PrintPage handlers as they
                ' were.
                Select Case _Nometabella
                    Case "StampaRicostruzioneCarriera"
                        ' DocumentName joins the surname and name from DatiAnagrafe with the
                        ' report title; the print spooler shows this name for the job.
                        .DocumentName = DatiAnagrafe.Cognome & " " & DatiAnagrafe.Nome & " Stampa Ricostruzione Carriera"
                        ' The handler is detached before it is attached, so every assignment of
                        ' Nometabella on this instance leaves exactly one handler on the PrintPage
                        ' event.
                        RemoveHandler StampaTabella.PrintPage, AddressOf StampaRicostruzioneCarriera_StampaPagina
                        AddHandler StampaTabella.PrintPage, AddressOf StampaRicostruzioneCarriera_StampaPagina
                    Case Else
                        DatoErrore = "NomeTabella errata"
                        Return False
                End Select
            End With
            ' The dialog receives the fully configured document and is shown modally. Every
            ' rendering it triggers starts the handler from whatever values its Static counters
            ' hold, which is why the handler restores them at the end of each run.
            frmAnteprima.Document = StampaTabella
            frmAnteprima.ShowDialog()
        Catch ex As Exception
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Renders one page per call, and the Static PaginaStampata selects the content. Page 1 is the
    ''' StampaInizioReportPagina1 header with the StampaCorpoRicostruzione_DatiUtiliCompleti body.
    ''' Page 2 is the short header with the calculation layout, page 3 the short header with the
    ''' development table, and pages 4 to 9 the salary table continued across pages. Entries queued
    ''' in MyDatiStampaReport, MyDatiStampaPagina3 and MyDatiStampa are drawn after the Select, then
    ''' the page number is printed and HasMorePages decides whether another call follows.
    ''' </summary>
    Private Sub StampaRicostruzioneCarriera_StampaPagina(sender As Object, e As Drawing.Printing.PrintPageEventArgs)

        Try

            ' Static locals in an instance method keep their values per instance from one call to
            ' the next. These carry the current page and the first salary row to print across
            ' PrintPage calls and even into the next run, and they go back to 1, 1 and 0 only
            ' through the last-page branch or Case Else.
            Static PaginaStampata As Integer = 1
            Static IniziaModelloB As Integer = 1
            Static PartenzaStipendio As Integer = 0

            Dim YIN, YFIN As Integer
            Dim i, QuanteColonne As Integer
            Dim QuanteRighe As Integer
            Dim MargineSX, AperturaX As Integer, MargineSopra, MargineSotto As Integer

            Dim MyDatiStampaReport(), MyDatiStampaPagina2() As VbStampaFunzioni.TipoDatiStampa, MyDatiStampaPagina3() As VbStampaFunzioni.TipoDatiStampa
            Dim MyDatiStampa(,) As VbStampaFunzioni.TipoDatiStampa

            MargineSX = FoglioStampa.MargineSinistro
            AperturaX = FoglioStampa.MargineSinistro + FoglioStampa.BaseAreaStampa
            MargineSopra = FoglioStampa.MargineSuperiore
            MargineSotto = FoglioStampa.MargineInferiore

            StampaTabella.DefaultPageSettings = VbStampaFunzioni.DocumentoCampione.DefaultPageSettings

            ' Fresh arrays on each call. Slots whose Nome stays empty are skipped by the drawing
            ' loops at the end. MyDatiStampa can be replaced by the calculation helper because it
            ' is passed ByRef.
            ReDim MyDatiStampaPagina2(7)
            ReDim MyDatiStampaPagina3(2)
            ReDim MyDatiStampa(2, 2)

            ' The second and third StampaLinea calls receive these same two Y values, so YIN and
            ' YFIN are the top and bottom lines of the body area. The body helpers start below
            ' YIN, and the preruolo table stops at YFIN.
            YIN = VbStampaFunzioni.FoglioStampa.PosiYIn + 180
            YFIN = VbStampaFunzioni.FoglioStampa.PosiYFin - 10

            QuanteColonne = 2 : QuanteRighe = 1

            i = 0

            Select Case PaginaStampata
                Case 1
                    ReDim MyDatiStampaReport(20)
                    Dim TabellaScatti As New DataTable
                    ' If the ricostruzione date is not set (on or before DataErrata),
                    ' DataConfermainruolo is used as the reference date instead.
                    Dim DataRiferimentoRic As Date = DatiAnagrafe.C_Carriera.DataCalcoloRicostruzione

                    If DataRiferimentoRic <= CDate(DataErrata) Then
                        DataRiferimentoRic = DatiAnagrafe.C_Carriera.DataConfermainruolo
                    End If

                    Dim QuantiAnni As Integer = CInt(VBGenerali.TrovaAnnoPerData(DataRiferimentoRic, Nothing, Nothing, 0, ""))
                    ' DataView filter expressions take date literals between # signs in
                    ' month/day/year order, so the date is formatted with the invariant culture
                    ' whatever the user's locale; for 5 March 2021 the clause becomes C_DataInizio
                    ' < #3/05/2021#. Only rows with the matching CodiceDipende that start before
                    ' the reference date pass.
                    DsCarriera.DatiUtiliPreruolo.DefaultView.RowFilter = "CodiceDipende = '" & DatiAnagrafe.CodiceDipende & "' and   C_DataInizio < #" & DataRiferimentoRic.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
                    ' ToTable copies the filtered rows into a new table, so the C_Mesi and
                    ' C_giorni values the body helper writes stay out of DsCarriera.
                    TabellaScatti = DsCarriera.DatiUtiliPreruolo.DefaultView.ToTable

                    QuanteColonne = 5
                    ' The body helper writes data rows from grid row 8 onward and its closing
                    ' lines on the row after the last data row. With 4 rows the last row index
                    ' written is 12, exactly this upper bound of 4 + 8.
                    QuanteRighe = TabellaScatti.Rows.Count + 8
                    ReDim MyDatiStampa(QuanteColonne, QuanteRighe)

                    Dim Testo01 As String = "  Ricostruzione Carriera "

                    ' Fills entries 1 to 18 of MyDatiStampaReport and draws the header frame at
                    ' once. The entries themselves are drawn later in this handler.
                    StampaInizioReportPagina1(MyDatiStampaReport, Testo01, "", e)

                    'linea inizio stampe standard

                    StampaLinea(MyDatiStampaPagina3(0), VbStampaFunzioni.FoglioStampa.PosiYIn + 55)
                    ' Three horizontal line entries, at PosiYIn + 55, at YIN and at YFIN. Every
                    ' page case sets the same three, and the loop after the Select draws them.
                    StampaLinea(MyDatiStampaPagina3(1), VbStampaFunzioni.FoglioStampa.PosiYIn + 180)
                    StampaLinea(MyDatiStampaPagina3(2), VbStampaFunzioni.FoglioStampa.PosiYFin - 10)

                    Dim RigheStampabili As Integer = (MyDatiStampaPagina3(2).PosiY - MyDatiStampaPagina3(1).PosiY) / Altezza9
                    Try

                        ' A False result ends the call before anything queued is drawn.
                        ' HasMorePages keeps its default of False, so the run stops with only the
                        ' header frame on the page, and PaginaStampata is still 1.
                        If StampaCorpoRicostruzione_DatiUtiliCompleti(MyDatiStampa, TabellaScatti, i, YIN, YFIN, e) = False Then
                            Exit Sub
                        End If
                    Catch ex As Exception
                        ShowError()
                    End Try
                ' Page 2 uses the shorter header (title and name only) and the calculation layout,
                ' whose helper builds MyDatiStampa itself.
                Case 2
                    Try

                        ReDim MyDatiStampaReport(15)
                        Dim TabellaScatti As New DataTable
                        DsCarriera.DatiUtiliPreruolo.DefaultView.RowFilter = "CodiceDipende = '" & DatiAnagrafe.CodiceDipende & "'"
                        TabellaScatti = TabellaDati

                        Dim Testo01 As String = "  Ricostruzione Carriera"
                        StampaInizioReportPagina2(MyDatiStampaReport, Testo01, "", e)

                        'linea inizio stampe standard

                        StampaLinea(MyDatiStampaPagina3(0), VbStampaFunzioni.FoglioStampa.PosiYIn + 55)
                        StampaLinea(MyDatiStampaPagina3(1), VbStampaFunzioni.FoglioStampa.PosiYIn + 180)
                        StampaLinea(MyDatiStampaPagina3(2), VbStampaFunzioni.FoglioStampa.PosiYFin - 10)

                        Dim RigheStampabili As Integer = (MyDatiStampaPagina3(2).PosiY - MyDatiStampaPagina3(1).PosiY) / Altezza9

                        ' MyDatiStampa is passed ByRef, and the helper ReDims it to bounds (7, 6)
                        ' and then (7, 7). The grid drawn after the Select is therefore the
                        ' helper's array, not the (2, 2) one created above.
                        StampaCorpoRicostruzione_CalcoloRicostruzione(MyDatiStampa, TabellaScatti, i, YIN, YFIN, e)
                    Catch ex As Exception
                        MostraErrore(ex, "Pagina2", "")
                        ShowError()
                    End Try
                Case 3 ' sviluppo della carriera
                    Try

                        ReDim MyDatiStampaReport(15)
                        Dim TabellaScatti As New DataTable
                        DsCarriera.DatiUtiliPreruolo.DefaultView.RowFilter = "CodiceDipende = '" & DatiAnagrafe.CodiceDipende & "'"
                        TabellaScatti = DsCarriera.DatiUtiliPreruolo.DefaultView.ToTable
                        Dim Testo01 As String = " Ricostruzione Carriera"
                        StampaInizioReportPagina2(MyDatiStampaReport, Testo01, "", e)

                        'linea inizio stampe standard

                        StampaLinea(MyDatiStampaPagina3(0), VbStampaFunzioni.FoglioStampa.PosiYIn + 55)
                        StampaLinea(MyDatiStampaPagina3(1), VbStampaFunzioni.FoglioStampa.PosiYIn + 180)
                        StampaLinea(MyDatiStampaPagina3(2), VbStampaFunzioni.FoglioStampa.PosiYFin - 10)

                        Dim RigheStampabili As Integer = (MyDatiStampaPagina3(2).PosiY - MyDatiStampaPagina3(1).PosiY) / Altezza9

                        ' The development helper draws its heading and rows straight onto
                        ' e.Graphics. MyDatiStampa stays the empty (2, 2) grid, so only the header
                        ' and line entries are drawn after the Select.
                        StampaCorpoRicostruzione_SviluppoCarriera(TabellaDati, i, YIN, YFIN, e)
                    Catch ex As Exception
                        MostraErrore(ex, "Pagina3", "")
                        ShowError()
                    End Try

                ' Each call prints one page of the salary table, starting at row
                ' PartenzaStipendio. Pages 4 to 9 allow at most six salary pages.
                Case 4 To 9
                    'pagine Stipendio
                    ReDim MyDatiStampaReport(20)
                    Dim TabellaStipendi As New DataTable
                    Dim DataRiferimentoRic As Date = DatiAnagrafe.C_Carriera.DataCalcoloRicostruzione

                    If DataRiferimentoRic <= CDate(DataErrata) Then
                        DataRiferimentoRic = DatiAnagrafe.C_Carriera.DataConfermainruolo
                    End If

                    Dim QuantiAnni As Integer = CInt(VBGenerali.TrovaAnnoPerData(DataRiferimentoRic, Nothing, Nothing, 0, ""))

                    ' The filter and sort are set on the shared DefaultView of
                    ' DsCarriera.RiepilogoImportiStipendi and remain there after printing. Sorting
                    ' by DataCorrente fixes the order in which row indices are counted across
                    ' pages.
                    DsCarriera.RiepilogoImportiStipendi.DefaultView.RowFilter = "CodiceDipende = '" & DatiAnagrafe.CodiceDipende & "'"
                    DsCarriera.RiepilogoImportiStipendi.DefaultView.Sort = "DataCorrente ASC"

                    Dim Testo01 As String = "  Ricostruzione Carriera "
                    StampaInizioReportPagina2(MyDatiStampaReport, Testo01, "", e)

                    StampaLinea(MyDatiStampaPagina3(0), VbStampaFunzioni.FoglioStampa.PosiYIn + 55)
                    StampaLinea(MyDatiStampaPagina3(1), VbStampaFunzioni.FoglioStampa.PosiYIn + 180)
                    StampaLinea(MyDatiStampaPagina3(2), VbStampaFunzioni.FoglioStampa.PosiYFin - 10)

                    Try
                        ' ToTable keeps the view's sort, so index n in TabellaStipendi is the n-th
                        ' row by DataCorrente; the table is rebuilt the same way on every salary
                        ' page.
                        TabellaStipendi = DsCarriera.RiepilogoImportiStipendi.DefaultView.ToTable
                        ' PartenzaStipendio is passed ByRef as IndiceCor. It comes back as the
                        ' index of the last row drawn when the page filled up, or as the row count
                        ' when the final row was drawn. False means an exception escaped the
                        ' helper's row loop, and the call then ends without drawing the queued
                        ' entries.
                        If StampaTabellaStipendi(TabellaStipendi, PartenzaStipendio, YIN, YFIN, e) = False Then
                            PaginaStampata = 10
                            Exit Sub
                        Else
                            ' Trace with 25 rows: the first page stops after index 11 and returns
                            ' 11, which is not above 24, so the next page starts at 12. The second
                            ' page reaches index 24 and returns 25, which is above 24, so
                            ' PaginaStampata becomes 10 and this page is the last. An empty table
                            ' returns 0, which is above -1 and also ends the section.
                            If PartenzaStipendio > DsCarriera.RiepilogoImportiStipendi.DefaultView.Count - 1 Then

                                PaginaStampata = 10
                            Else
                                PartenzaStipendio += 1
                            End If
                        End If

                    Catch ex As Exception
                        MostraErrore(ex, 0, "Stampa Stipendi")

                    End Try
                ' Reached when a call follows page 9 with PaginaStampata already at 10. The page
                ' this call produces stays empty, and all three counters are reset.
                Case Else
                    e.HasMorePages = False
                    PaginaStampata = 1
                    IniziaModelloB = 1
                    PartenzaStipendio = 0
                    Exit Sub
            End Select

            Dim MyDatiStampa1 As VbStampaFunzioni.TipoDatiStampa
            ' Header entries are drawn in index order. Entry 0 and any slot the header helper did
            ' not fill have an empty Nome, which compares as not greater than "", so they are
            ' skipped.
            For Each MyDatiStampa1 In MyDatiStampaReport
                If MyDatiStampa1.Nome > "" Then
                    StampaTestoCor(MyDatiStampa1, e)
                End If
            Next

            'stampa le linee
            Dim MyDatiStampaLinea As VbStampaFunzioni.TipoDatiStampa
            ' Line entries are drawn without the Nome test, so all three lines appear on every
            ' page that reaches this point.
            For Each MyDatiStampaLinea In MyDatiStampaPagina3
                StampaTestoCor(MyDatiStampaLinea, e)
            Next

            Dim k As Integer = 0
            Dim DatoCorrente As VbStampaFunzioni.TipoDatiStampa
            Dim MioTesto As String
            ' For Each over a two-dimensional array visits every element with the rightmost index
            ' changing fastest, so drawing order does not follow the layout. Position comes only
            ' from each entry's PosiX and PosiY. Each entry has its own Try, so a failing entry is
            ' reported with its running count k and the rest are still drawn.
            For Each DatoCorrente In MyDatiStampa
                Try
                    k = k + 1
                    If DatoCorrente.Nome > "" Then
                        If DatoCorrente.Testo > "" Then
                            MioTesto = DatoCorrente.Testo
                        End If
                        StampaTestoCor(DatoCorrente, e)
                    End If
                Catch ex As Exception
                    MostraErrore(ex, k.ToString, "")
                End Try
            Next

            For Each MyDatiStampa1 In MyDatiStampaPagina2
                If MyDatiStampa1.Nome > "" Then
                    StampaTestoCor(MyDatiStampa1, e)
                End If
            Next

            'numero Pagina
            If PaginaStampata < 10 Then
                ' The page number is placed at fixed offsets from the print area's top-left
                ' corner. StampaTabellaStipendi uses this same Y, minus two Font8 rows, as its
                ' page-full limit.
                Dim NumeroPaginaY As Single = VbStampaFunzioni.FoglioStampa.PosiYIn + VBGenerali.TrasformainCentPollici(278)
                Dim NumeroPaginaX As Integer = VbStampaFunzioni.FoglioStampa.PosiXIn + VBGenerali.TrasformainCentPollici(160)

                e.Graphics.DrawString("Pagina n." & PaginaStampata, Font9B, Brushes.Black, NumeroPaginaX, NumeroPaginaY)
            End If

            ' Pages 1 to 9 request another page and advance the counter. Arriving here with
            ' PaginaStampata at 10, which the salary pages set when their table is finished, ends
            ' the run and restores the counters for the next one.
            If PaginaStampata < 10 Then
                PaginaStampata += 1
                e.HasMorePages = True
            Else
                e.HasMorePages = False
                PaginaStampata = 1
                IniziaModelloB = 1
                PartenzaStipendio = 0
            End If
        Catch ex As Exception
            ' Anything not handled above is reported through MostraErrore with its stack trace
            ' instead of reaching the printing code.
            MostraErrore(ex, "Stampa Ricostruzione " & ex.StackTrace, "")

        End Try

    End Sub


    ''' <summary>
    ''' Fills the page-1 header entries and draws the frame around them straight away. The array
    ''' arrives ByVal, which copies only the array reference, so the caller sees every entry set
    ''' here. Entries 1 to 18 are filled, so the array needs an upper bound of at least 18. Returns
    ''' False after reporting any exception.
    ''' </summary>
    Private Function StampaInizioReportPagina1(ByVal DatiStampaInizioReport() As VbStampaFunzioni.TipoDatiStampa, ByVal Testo01 As String, ByVal Testo02 As String, ByRef e As Drawing.Printing.PrintPageEventArgs) As Boolean
        Try

            Dim Allineamentoorizz As StringAlignment = StringAlignment.Center
            Dim AllineamentoVert As StringAlignment = StringAlignment.Near

            Dim LarghezzaDaStampare As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
            Dim AltezzaDaStampare As Integer = VbStampaFunzioni.FoglioStampa.AltezzaAreaStampa
            Dim PosizioneXIn As Integer = VbStampaFunzioni.FoglioStampa.PosiXIn
            Dim PosizioneXFin As Integer = VbStampaFunzioni.FoglioStampa.PosiXFIn
            Dim PosizioneYIN As Integer = VbStampaFunzioni.FoglioStampa.MargineSuperiore
            Dim PosizioneYFin As Integer = VbStampaFunzioni.FoglioStampa.LimiteStampaInferiore

            Dim PosizioneStampa As New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)
            Dim PosizioneInizial As Integer = 6
            Dim PosizioneFinale As Integer = 18
            Dim MassimoRighe As Integer = PosizioneFinale - PosizioneInizial
            Dim PosizioneRiga(MassimoRighe) As Integer
            For i = 1 To MassimoRighe
                ' Row Ys are one Altezza9 apart, starting six row heights plus half a row from 0.
                ' With Altezza9 = 15, row 1 is 6·15 + 7.5 = 97.5, stored as 98 because conversion
                ' to Integer rounds half to even, and row 3 is 127.5, stored as 128.
                PosizioneRiga(i) = ((PosizioneInizial + i - 1) * Altezza9) + (Altezza9 * 0.5)
            Next i

            Dim LimiteMinStampa As Integer
            LimiteMinStampa = LarghezzaDaStampare \ 10
            Dim RapportoXPerStringhe As Single = LarghezzaDaStampare / LimiteMinStampa
            Dim RapportoYPerStringhe As Single = AltezzaDaStampare / LimiteMinStampa

            Dim ScansioneTabulatore(LimiteMinStampa) As TipoTabulatore
            Dim ScanXQuadratiniStampa As Integer = 10 'milimetri
            For i = 0 To LimiteMinStampa - 1
                ScansioneTabulatore(i).mill = i * ScanXQuadratiniStampa
            Next i

            'INIZIO STAMPE
            Dim ColonnaInizialeStampe As Integer = 1
            Dim PosizioneInizialeX As Integer = PosizioneXIn
            ' Field X positions are PosiXIn plus the amount in each name, converted by
            ' VBGenerali.TrasformainCentPollici. Captions and values are laid out against these
            ' anchors.
            Dim CentimetroX2 As Integer = PosizioneXIn + VBGenerali.TrasformainCentPollici(2)
            Dim CentimetroX20 As Integer = PosizioneXIn + VBGenerali.TrasformainCentPollici(20)
            Dim CentimetroX70 As Integer = PosizioneXIn + VBGenerali.TrasformainCentPollici(70)
            Dim CentimetroX100 As Integer = PosizioneXIn + VBGenerali.TrasformainCentPollici(100)
            Dim CentimetroX110 As Integer = PosizioneXIn + VBGenerali.TrasformainCentPollici(110)
            Dim CentimetroX120 As Integer = PosizioneXIn + VBGenerali.TrasformainCentPollici(120)
            Dim CentimetroX150 As Integer = PosizioneXIn + VBGenerali.TrasformainCentPollici(150)
            Dim CentimetroX170 As Integer = PosizioneXIn + VBGenerali.TrasformainCentPollici(170)

            ' Frame around the header fields. It starts four Altezza9 rows below PosiYIn, is eight
            ' rows tall and spans the full print width. Page 2 draws the same frame at half the
            ' height because it holds only the name line.
            Dim InizioMesiPreRuolo As New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn + (Altezza9 * 4))
            Dim AltezzaRipiano As Integer = Altezza9 * 8
            Dim Grandezza As New Size(LarghezzaDaStampare, AltezzaRipiano)
            Dim AreaPreruolo = New Rectangle(InizioMesiPreRuolo, Grandezza)
            e.Graphics.DrawRectangle(PennaCor, AreaPreruolo)

            'dimensionamenti generici
            For i = 1 To DatiStampaInizioReport.Count - 1
                ' Defaults for entries 1 to the last index. They are applied before the individual
                ' entries, so per-entry settings override them. Any field an entry does not set
                ' comes from here, for example the 20-unit width of DataStampa.
                With DatiStampaInizioReport(i)
                    .Font = Font9
                    .Coloretesto = Brushes.Black
                    .PennaRettangolo = PennaCor
                    .PennaTesto = PennaCor
                    .ColoreRettangolo = Brushes.Black
                    .ColoraRettangolo = False
                    .DisegnaRettangolo = True
                    .RapportoAltezzaRiga = 1
                    .Larghezza = VBGenerali.TrasformainCentPollici(20)
                    .LarghezzaF = VBGenerali.TrasformainCentPollici(20)
                    .AllineamentoF = StringAlignment.Near
                    .AllineamentoCor = StringAlignment.Near
                End With
            Next

            Dim coordinateY As Integer = PosizioneStampa.Y + (Altezza9 * 2)
            Dim n As Integer = 1

            ' Title entry, in bold italic 14-point text. It is right-aligned in a Bisque-filled
            ' box across the whole print width, with a height of 1.1 times the font height.
            With DatiStampaInizioReport(n)
                .Nome = "Comunicazione"
                .Testo = Testo01

                .Font = Font14BI
                .PosiX = PosizioneInizialeX
                .PosiY = coordinateY
                .Altezza = Font14BI.Height * 1.1
                .AltezzaF = Font14BI.Height * 1.1
                .LarghezzaF = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
                .Larghezza = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
                .DisegnaRettangolo = True
                .ColoraRettangolo = True
                .ColoreRettangolo = Brushes.Bisque
                .Coloretesto = Brushes.Black
                .AllineamentoF = StringAlignment.Far
                .RapportoAltezzaRiga = 2

            End With

            n += 1


            ' Second title entry, at the same Y and width as the first, italic and centred without
            ' a box, so Testo02 would print over the middle of the title bar. Every caller passes
            ' an empty Testo02.
            With DatiStampaInizioReport(n)
                .Nome = "EtiSpiegazione"
                .Testo = Testo02
                .PosiX = PosizioneInizialeX
                .PosiY = coordinateY
                .LarghezzaF = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
                .Larghezza = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
                .Font = Font9I
                .AllineamentoF = StringAlignment.Center
                .DisegnaRettangolo = False

            End With

            n += 1
            ColonnaInizialeStampe = 1

            ' ColonnaInizialeStampe is an index into PosizioneRiga, not a column. It takes the
            ' values 1, 3, 5 and 7, leaving one empty row between the date, name, qualifica and
            ' ruolo lines.
            With DatiStampaInizioReport(n)
                .Nome = "EtiDataRichiesta"
                .Testo = "Data Stampa"
                .PosiX = CentimetroX2
                .PosiY = PosizioneRiga(ColonnaInizialeStampe)
                .DisegnaRettangolo = False
                .LarghezzaF = VBGenerali.TrasformainCentPollici(25)
                .Larghezza = VBGenerali.TrasformainCentPollici(25)
            End With
            n += 1

            With DatiStampaInizioReport(n)
                .Nome = "DataStampa"
                ' The print date uses the current culture's short date format and is centred in a
                ' box that keeps the 20-unit default width.
                .Testo = Date.Now.ToShortDateString
                .PosiX = CentimetroX20 + VBGenerali.TrasformainCentPollici(5)
                .PosiY = PosizioneRiga(ColonnaInizialeStampe)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Center
            End With

            n += 1
            ColonnaInizialeStampe = ColonnaInizialeStampe + 2

            With DatiStampaInizioReport(n)
                .Nome = "EtiCognomeNome"
                .Testo = "Nome"
                .PosiX = CentimetroX2
                .PosiY = PosizioneRiga(ColonnaInizialeStampe)
                .DisegnaRettangolo = False
                .AllineamentoF = StringAlignment.Near
            End With

            n += 1

            With DatiStampaInizioReport(n)
                .Nome = "EtiSesso"
                .Testo = "Sesso"
                ' Each caption is right-aligned in a box that starts 12 units left of its value
                ' and is 11 units wide, so its text ends about one unit before the value box.
                ' EtiNatoil, EtiImmGiuridica and EtiImmEconomica follow the same pattern with
                ' offsets and widths of 21/20, 28/27 and 28/27.
                .PosiX = CentimetroX120 - VBGenerali.TrasformainCentPollici(12)
                .PosiY = PosizioneRiga(ColonnaInizialeStampe)
                .DisegnaRettangolo = False
                .LarghezzaF = VBGenerali.TrasformainCentPollici(11)
                .Larghezza = VBGenerali.TrasformainCentPollici(11)
                .AllineamentoF = StringAlignment.Far
            End With

            n += 1

            With DatiStampaInizioReport(n)
                .Nome = "EtiNatoil"
                .Testo = "Nato il"
                .PosiX = CentimetroX170 - VBGenerali.TrasformainCentPollici(21)
                .PosiY = PosizioneRiga(ColonnaInizialeStampe)
                .DisegnaRettangolo = False
                .AllineamentoF = StringAlignment.Far
            End With


            n += 1

            With DatiStampaInizioReport(n)
                .Nome = "CognomeNome"
                .Testo = DatiAnagrafe.Cognome & "  " & DatiAnagrafe.Nome
                .PosiX = CentimetroX20
                .PosiY = PosizioneRiga(ColonnaInizialeStampe)
                .DisegnaRettangolo = True
                .LarghezzaF = VBGenerali.TrasformainCentPollici(86)
                .Larghezza = VBGenerali.TrasformainCentPollici(86)
            End With

            n += 1

            With DatiStampaInizioReport(n)
                .Nome = "Sesso"
                .Testo = DatiAnagrafe.Sesso
                .PosiX = CentimetroX120
                .PosiY = PosizioneRiga(ColonnaInizialeStampe)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(11)
                .Larghezza = VBGenerali.TrasformainCentPollici(11)
                .AllineamentoF = StringAlignment.Center
            End With


            n += 1

            With DatiStampaInizioReport(n)
                .Nome = "NatoIl"
                .Testo = DatiAnagrafe.DataNascita
                .PosiX = CentimetroX170
                .PosiY = PosizioneRiga(ColonnaInizialeStampe)
                .AllineamentoF = StringAlignment.Center
            End With

            'scrivo la qualifica
            n += 1
            ColonnaInizialeStampe = ColonnaInizialeStampe + 2

            With DatiStampaInizioReport(n)
                .Nome = "EtiQualifica"
                .Testo = "Qualifica"
                .PosiX = CentimetroX2
                .PosiY = PosizioneRiga(ColonnaInizialeStampe)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(15)
                .Larghezza = VBGenerali.TrasformainCentPollici(15)
                .DisegnaRettangolo = False
            End With


            n += 1

            With DatiStampaInizioReport(n)
                .Nome = "Qualifica"
                .Testo = DatiAnagrafe.C_Carriera.NomeMansione
                .PosiX = CentimetroX20
                .PosiY = PosizioneRiga(ColonnaInizialeStampe)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(73)
                .Larghezza = VBGenerali.TrasformainCentPollici(73)
                .DisegnaRettangolo = True
            End With

            n += 1
            ColonnaInizialeStampe = ColonnaInizialeStampe + 2


            With DatiStampaInizioReport(n)
                .Nome = "EtiRuolo"
                .Testo = "Ruolo "
                .PosiX = CentimetroX2
                .PosiY = PosizioneRiga(ColonnaInizialeStampe)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(15)
                .Larghezza = VBGenerali.TrasformainCentPollici(15)
                .DisegnaRettangolo = False
            End With


            n += 1
            With DatiStampaInizioReport(n)
                .Nome = "Ruolo"
                .Testo = DatiAnagrafe.C_Carriera.TipoRuolo
                .PosiX = CentimetroX20
                .PosiY = PosizioneRiga(ColonnaInizialeStampe)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(73)
                .Larghezza = VBGenerali.TrasformainCentPollici(73)
                .DisegnaRettangolo = True
            End With

            n += 1
            With DatiStampaInizioReport(n)
                .Nome = "EtiImmGiuridica"
                .Testo = "Imm Giuridica"
                .PosiX = CentimetroX120 - VBGenerali.TrasformainCentPollici(28)
                .PosiY = PosizioneRiga(ColonnaInizialeStampe)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(27)
                .Larghezza = VBGenerali.TrasformainCentPollici(27)
                .AllineamentoF = StringAlignment.Far
                .DisegnaRettangolo = False
            End With


            n += 1
            With DatiStampaInizioReport(n)
                .Nome = "ImmGiuridica"
                ' Each immissione date prints only when D_DataImmissione... is later than
                ' DataErrata; otherwise the box is drawn empty. The test reads the D_ member,
                ' while the text comes from the member called with True.
                If DatiAnagrafe.C_Carriera.D_DataImmissioneGiuridica > CDate(DataErrata) Then
                    .Testo = DatiAnagrafe.C_Carriera.DataImmissioneGiuridica(True)
                Else
                    .Testo = ""
                End If
                .PosiX = CentimetroX120
                .PosiY = PosizioneRiga(ColonnaInizialeStampe)
                .AllineamentoF = StringAlignment.Center
            End With

            n += 1
            With DatiStampaInizioReport(n)
                .Nome = "EtiImmEconomica"
                .Testo = "Imm. Economica"
                .PosiX = CentimetroX170 - VBGenerali.TrasformainCentPollici(28)
                .PosiY = PosizioneRiga(ColonnaInizialeStampe)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(27)
                .Larghezza = VBGenerali.TrasformainCentPollici(27)
                .AllineamentoF = StringAlignment.Far
                .DisegnaRettangolo = False
            End With

            n += 1
            With DatiStampaInizioReport(n)
                .Nome = "ImmEconomica"
                If DatiAnagrafe.C_Carriera.D_DataImmissioneEconomica > CDate(DataErrata) Then
                    .Testo = DatiAnagrafe.C_Carriera.DataImmissioneEconomica(True)
                Else
                    .Testo = ""
                End If
                .PosiX = CentimetroX170
                .PosiY = PosizioneRiga(ColonnaInizialeStampe)
                .AllineamentoF = StringAlignment.Center
            End With


        Catch ex As Exception
            MostraErrore(ex, "Stampa Inizio Pagina 1 " & ex.StackTrace, "")
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Follows the layout rules of StampaInizioReportPagina1 but fills only the title entries 1 and
    ''' 2 and the name caption and value, entries 4 and 5. Entry 3 keeps the defaults with an empty
    ''' Nome and is not drawn. There is no Try here, so an exception propagates to the caller's
    ''' handler; otherwise the result is True.
    ''' </summary>
    Private Function StampaInizioReportPagina2(ByRef DatiStampaInizioReport() As VbStampaFunzioni.TipoDatiStampa, ByRef Testo01 As String, ByVal Testo02 As String, ByRef e As Drawing.Printing.PrintPageEventArgs) As Boolean

        Dim Allineamentoorizz As StringAlignment = StringAlignment.Center
        Dim AllineamentoVert As StringAlignment = StringAlignment.Near

        Dim LarghezzaDaStampare As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
        Dim AltezzaDaStampare As Integer = VbStampaFunzioni.FoglioStampa.AltezzaAreaStampa
        Dim PosizioneXIn As Integer = VbStampaFunzioni.FoglioStampa.PosiXIn
        Dim PosizioneXFin As Integer = VbStampaFunzioni.FoglioStampa.PosiXFIn
        Dim PosizioneYIN As Integer = VbStampaFunzioni.FoglioStampa.MargineSuperiore
        Dim PosizioneYFin As Integer = VbStampaFunzioni.FoglioStampa.LimiteStampaInferiore

        Dim PosizioneStampa As New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)
        Dim PosizioneInizial As Integer = 6
        Dim PosizioneFinale As Integer = 18
        Dim MassimoRighe As Integer = PosizioneFinale - PosizioneInizial
        Dim PosizioneRiga(MassimoRighe) As Integer
        For i = 1 To MassimoRighe
            PosizioneRiga(i) = ((PosizioneInizial + i - 1) * Altezza9) + (Altezza9 * 0.5)
        Next i

        Dim LimiteMinStampa As Integer
        LimiteMinStampa = LarghezzaDaStampare \ 10
        Dim RapportoXPerStringhe As Single = LarghezzaDaStampare / LimiteMinStampa
        Dim RapportoYPerStringhe As Single = AltezzaDaStampare / LimiteMinStampa

        Dim ScansioneTabulatore(LimiteMinStampa) As TipoTabulatore
        Dim ScanXQuadratiniStampa As Integer = 10 'milimetri
        For i = 0 To LimiteMinStampa - 1
            ScansioneTabulatore(i).mill = i * ScanXQuadratiniStampa
        Next i

        'INIZIO STAMPE
        Dim ColonnaInizialeStampe As Integer = 1
        Dim PosizioneInizialeX As Integer = PosizioneXIn
        Dim CentimetroX2 As Integer = PosizioneXIn + VBGenerali.TrasformainCentPollici(2)
        Dim CentimetroX20 As Integer = PosizioneXIn + VBGenerali.TrasformainCentPollici(20)
        Dim CentimetroX70 As Integer = PosizioneXIn + VBGenerali.TrasformainCentPollici(70)
        Dim CentimetroX100 As Integer = PosizioneXIn + VBGenerali.TrasformainCentPollici(100)
        Dim CentimetroX110 As Integer = PosizioneXIn + VBGenerali.TrasformainCentPollici(110)
        Dim CentimetroX120 As Integer = PosizioneXIn + VBGenerali.TrasformainCentPollici(120)
        Dim CentimetroX150 As Integer = PosizioneXIn + VBGenerali.TrasformainCentPollici(150)
        Dim CentimetroX170 As Integer = PosizioneXIn + VBGenerali.TrasformainCentPollici(170)

        Dim InizioMesiPreRuolo As New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn + (Altezza9 * 4))
        Dim AltezzaRipiano As Integer = Altezza9 * 4
        Dim Grandezza As New Size(LarghezzaDaStampare, AltezzaRipiano)
        Dim AreaPreruolo = New Rectangle(InizioMesiPreRuolo, Grandezza)
        e.Graphics.DrawRectangle(PennaCor, AreaPreruolo)

        'dimensionamenti generici
        For i = 1 To DatiStampaInizioReport.Count - 1
            With DatiStampaInizioReport(i)
                .Font = Font9
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 1
                .Larghezza = VBGenerali.TrasformainCentPollici(20)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(20)
                .AllineamentoF = StringAlignment.Near
                .AllineamentoCor = StringAlignment.Near
            End With
        Next

        Dim coordinateY As Integer = PosizioneStampa.Y + (Altezza9 * 2)
        Dim n As Integer = 1

        With DatiStampaInizioReport(n)
            .Nome = "Comunicazione"
            .Testo = Testo01

            .Font = Font14BI
            .PosiX = PosizioneInizialeX
            .PosiY = coordinateY
            .Altezza = Font14BI.Height * 1.1
            .AltezzaF = Font14BI.Height * 1.1
            .LarghezzaF = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
            .Larghezza = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
            .DisegnaRettangolo = True
            .ColoraRettangolo = True
            .ColoreRettangolo = Brushes.Bisque
            .Coloretesto = Brushes.Black
            .AllineamentoF = StringAlignment.Far
            .RapportoAltezzaRiga = 2

        End With

        n += 1


        With DatiStampaInizioReport(n)
            .Nome = "EtiSpiegazione"
            .Testo = Testo02
            .PosiX = PosizioneInizialeX
            .PosiY = coordinateY
            .LarghezzaF = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
            .Larghezza = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
            .Font = Font9I
            .AllineamentoF = StringAlignment.Center
            .DisegnaRettangolo = False

        End With

        ' Skips entry 3 and moves to PosizioneRiga(2), so the name line sits one row above the
        ' place page 1 gives it.
        n += 1
        ColonnaInizialeStampe = 1

        n += 1
        ColonnaInizialeStampe += 1

        With DatiStampaInizioReport(n)
            .Nome = "EtiCognomeNome"
            .Testo = "Nome"
            .PosiX = CentimetroX2
            .PosiY = PosizioneRiga(ColonnaInizialeStampe)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Near
        End With

        n += 1

        With DatiStampaInizioReport(n)
            .Nome = "CognomeNome"
            .Testo = DatiAnagrafe.Cognome & "  " & DatiAnagrafe.Nome
            .PosiX = CentimetroX20
            .PosiY = PosizioneRiga(ColonnaInizialeStampe)
            .DisegnaRettangolo = True
            .LarghezzaF = VBGenerali.TrasformainCentPollici(86)
            .Larghezza = VBGenerali.TrasformainCentPollici(86)
        End With


        Return True


    End Function


    ''' <summary>
    ''' Builds the preruolo page body: a summary line, a heading row, one row per TabellaDati row
    ''' with Giorni split into months and days, then three closing lines. Everything goes into
    ''' DatiStampa(column, row) for the caller to draw; nothing is drawn here. Returns False after
    ''' reporting an exception, and the caller then ends the page.
    ''' </summary>
    Private Function StampaCorpoRicostruzione_DatiUtiliCompleti(ByRef DatiStampa(,) As VbStampaFunzioni.TipoDatiStampa, ByRef TabellaDati As DataTable, ByRef IndiceCor As Integer, ByRef YIN As Integer, ByVal YFIN As Integer, ByVal e As Drawing.Printing.PrintPageEventArgs) As Boolean
        Try

            ' Splits Giorni into 30-day months before the rows are read; for example 185 gives
            ' C_Mesi 6 and C_giorni 5. This writes into the table passed in, which on page 1 is
            ' the ToTable copy.
            For Each row As DataRow In TabellaDati.Rows
                row("C_Mesi") = row("Giorni") \ 30
                row("C_giorni") = row("Giorni") Mod 30
            Next


            Dim Altezza As Integer = Altezza8
            Dim AperturaX As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
            Dim PosizioneStampa As New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)
            Dim PosizioneXFin As Integer = VbStampaFunzioni.FoglioStampa.PosiXFIn
            Dim PosizioneYFin As Integer = VbStampaFunzioni.FoglioStampa.PosiYFin
            Dim PosizioneXIn As Integer = PosizioneStampa.X

            Dim QuanteColonne As Integer = 5

            Dim RapportoAltezza As Integer

            Dim AperturaTabella As Integer

            Dim NomeColonnaDB(QuanteColonne) As String
            Dim NomeColonnaStampa(QuanteColonne) As String
            Dim DatiStampaColonna(QuanteColonne) As VbStampaFunzioni.TipoDatiStampa
            Dim PosizioneColonna(QuanteColonne) As Integer
            Dim DimensioneColonna(QuanteColonne) As Integer

            NomeColonnaStampa(1) = "Anno Scolastico"
            NomeColonnaStampa(2) = "Mesi"
            NomeColonnaStampa(3) = "Giorni"
            NomeColonnaStampa(4) = "Mesi Utili"
            NomeColonnaStampa(5) = "Nota"


            NomeColonnaDB(1) = "C_AnnoSColastico"
            NomeColonnaDB(2) = "C_Mesi"
            NomeColonnaDB(3) = "C_Giorni"
            NomeColonnaDB(4) = "MesiUtili"
            NomeColonnaDB(5) = "C_NomeMotivazione"

            '-----------------------
            DimensioneColonna(1) = VBGenerali.TrasformainCentPollici(18)
            DimensioneColonna(2) = VBGenerali.TrasformainCentPollici(12)
            DimensioneColonna(3) = VBGenerali.TrasformainCentPollici(12)
            DimensioneColonna(4) = VBGenerali.TrasformainCentPollici(12)
            DimensioneColonna(5) = VBGenerali.TrasformainCentPollici(75)

            '-----------------------
            'posizione iniziale 
            AperturaTabella = 0
            For i = 1 To QuanteColonne
                AperturaTabella += DimensioneColonna(i)
            Next

            ' The table is centred in the print width: start = PosiXIn + (width − total) / 2. With
            ' a width of 750 and columns totalling 510, it starts 120 past PosiXIn. A negative
            ' start is replaced by 10, and each later column starts where the previous one ends.
            PosizioneColonna(1) = PosizioneXIn + ((AperturaX - AperturaTabella) / 2)
            If PosizioneColonna(1) < 0 Then
                PosizioneColonna(1) = 10
            End If

            '-----------------------
            For i = 2 To QuanteColonne

                PosizioneColonna(i) = PosizioneColonna(i - 1) + DimensioneColonna(i - 1)
            Next

            Dim RigaStampata As Integer = 1
            ' The body starts two Font8 rows below YIN, and each text line below moves down by
            ' another two.
            Dim PosizioneVerticale As Integer = YIN + (Altezza * 2) 'stampo il corpo
            RapportoAltezza = 1
            Dim ultimaRiga As Integer = TabellaDati.DefaultView.Count
            '---------------------------------------
            Dim EtiPreruolo As String = "Preruolo di cui si chiede la valutazione: Anni " & Carriera.C_Carriera.AnniPreruolo(True).ToString & "; Mesi "
            EtiPreruolo = EtiPreruolo & Carriera.C_Carriera.MesiPreruolo(True).ToString & ";  giorni " & Carriera.C_Carriera.giorniPreruolo(True).ToString

            ' Summary line in grid slot (1, 1), bold and without a box. Its 200-unit width lets it
            ' run across the page.
            With DatiStampa(1, RigaStampata)
                .Nome = "Testo"
                .Testo = EtiPreruolo
                .Font = Font9B
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = False
                .RapportoAltezzaRiga = RapportoAltezza
                .Larghezza = VBGenerali.TrasformainCentPollici(200)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(200)
                .Altezza = Altezza9
                .AltezzaF = Altezza9
                .AllineamentoF = StringAlignment.Near
                .PosiX = PosizioneXIn + 10
                .PosiY = PosizioneVerticale

            End With

            PosizioneVerticale = PosizioneVerticale + (Altezza * 2)

            RigaStampata += 1

            ' RigaStampata increases inside this loop, so the five headings occupy slots (1,2) to
            ' (5,6). They share one PosiY, so they still print on one line.
            For i = 1 To QuanteColonne
                With DatiStampa(i, RigaStampata)
                    .Nome = "Nome"
                    .Testo = NomeColonnaStampa(i)
                    .Font = Font8
                    .Coloretesto = Brushes.Black
                    .PennaRettangolo = PennaCor
                    .PennaTesto = PennaCor
                    .ColoreRettangolo = Brushes.Black
                    .ColoraRettangolo = False
                    .DisegnaRettangolo = True
                    .RapportoAltezzaRiga = RapportoAltezza
                    .Larghezza = DimensioneColonna(i)
                    .LarghezzaF = DimensioneColonna(i)
                    .AllineamentoF = StringAlignment.Center
                    .PosiX = PosizioneColonna(i)
                    .PosiY = PosizioneVerticale

                End With
                RigaStampata += 1

            Next
            PosizioneVerticale += Altezza * RapportoAltezza

            ' After the headings RigaStampata is 7. This step makes 8 the first data row, which is
            ' why the caller sizes the grid as row count + 8.
            RigaStampata += 1
            IndiceCor = 0

            Try
                Dim numerocicli As Integer = 0

                ' IndiceCor counts the rows placed and returns the count ByRef to the caller.
                For Each row As DataRow In TabellaDati.Rows
                    Dim allineamento As StringAlignment = StringAlignment.Center
                    IndiceCor += 1
                    Dim rapportoaltezzaRiga As Integer = 1

                    ' Both branches give 2, so every data row is two Font8 lines tall whatever its
                    ' Giorni value.
                    If row("Giorni") <= 180 Then
                        rapportoaltezzaRiga = 2
                    Else
                        rapportoaltezzaRiga = 2
                    End If

                    For ColonnaStampata As Integer = 1 To QuanteColonne
                        Try


                            Select Case ColonnaStampata
                                Case 1 To 4
                                    ' Columns 1 to 4 are centred and column 5 (C_NomeMotivazione)
                                    ' is left-aligned. Values are read by the names in
                                    ' NomeColonnaDB, so those columns must exist in the table.
                                    DatiStampa(ColonnaStampata, RigaStampata).Testo = row(NomeColonnaDB(ColonnaStampata)).ToString
                                    allineamento = StringAlignment.Center
                                    DatiStampa(ColonnaStampata, RigaStampata).AllineamentoF = StringAlignment.Center
                                Case 5
                                    DatiStampa(ColonnaStampata, RigaStampata).Testo = row(NomeColonnaDB(ColonnaStampata)).ToString
                                    allineamento = StringAlignment.Near
                            End Select


                            ' Nome receives the heading text, which only needs to be non-empty for
                            ' the caller's loop to draw the cell.
                            DatiStampa(ColonnaStampata, RigaStampata).Nome = NomeColonnaStampa(ColonnaStampata)
                            DatiStampa(ColonnaStampata, RigaStampata).Font = Font8
                            DatiStampa(ColonnaStampata, RigaStampata).Coloretesto = Brushes.Black
                            DatiStampa(ColonnaStampata, RigaStampata).PennaRettangolo = PennaCor
                            DatiStampa(ColonnaStampata, RigaStampata).PennaTesto = PennaCor
                            DatiStampa(ColonnaStampata, RigaStampata).ColoreRettangolo = Brushes.Black
                            DatiStampa(ColonnaStampata, RigaStampata).ColoraRettangolo = False
                            DatiStampa(ColonnaStampata, RigaStampata).DisegnaRettangolo = True
                            DatiStampa(ColonnaStampata, RigaStampata).RapportoAltezzaRiga = rapportoaltezzaRiga
                            DatiStampa(ColonnaStampata, RigaStampata).Larghezza = DimensioneColonna(ColonnaStampata)
                            DatiStampa(ColonnaStampata, RigaStampata).LarghezzaF = DimensioneColonna(ColonnaStampata)
                            DatiStampa(ColonnaStampata, RigaStampata).Altezza = Altezza * rapportoaltezzaRiga
                            DatiStampa(ColonnaStampata, RigaStampata).AltezzaF = Altezza * rapportoaltezzaRiga
                            DatiStampa(ColonnaStampata, RigaStampata).AllineamentoF = allineamento
                            DatiStampa(ColonnaStampata, RigaStampata).PosiX = PosizioneColonna(ColonnaStampata)
                            DatiStampa(ColonnaStampata, RigaStampata).PosiY = PosizioneVerticale
                        Catch ex As Exception
                            MostraErrore(ex, "Colonne" & ColonnaStampata & " Riga " & RigaStampata, "")
                        End Try

                    Next ColonnaStampata

                    If numerocicli = 2 Then Exit For
                    RigaStampata += 1
                    PosizioneVerticale = PosizioneVerticale + (Altezza * rapportoaltezzaRiga)

                    ' Rows stop being placed once the next row would start below YFIN, the bottom
                    ' body line.
                    If PosizioneVerticale > YFIN Then Exit For

                Next row
                TabellaDati.DefaultView.RowFilter = "C_validoCarriera = True"
                Dim righe As Integer = TabellaDati.DefaultView.Count

                EtiPreruolo = "Considerata la documentazione allegata sono considerati validi ai fini della carriera: Anni " & Carriera.C_Carriera.AnniPreruolo(True).ToString & "; Mesi " & Carriera.C_Carriera.MesiPreruolo(True).ToString & ";  giorni " & Carriera.C_Carriera.giorniPreruolo(True).ToString


                ' The first closing line sits two Font8 rows below the last data row, in slot (1,
                ' RigaStampata). The next two closing lines use the same grid row in columns 2 and
                ' 3, which does not matter for layout because each entry carries its own PosiY.
                PosizioneVerticale = PosizioneVerticale + (Altezza * 2)

                With DatiStampa(1, RigaStampata)
                    .Nome = "Testo"
                    .Testo = EtiPreruolo
                    .Font = Font9B
                    .Coloretesto = Brushes.Black
                    .PennaRettangolo = PennaCor
                    .PennaTesto = PennaCor
                    .ColoreRettangolo = Brushes.Black
                    .ColoraRettangolo = False
                    .DisegnaRettangolo = False
                    .RapportoAltezzaRiga = RapportoAltezza
                    .Larghezza = VBGenerali.TrasformainCentPollici(200)
                    .LarghezzaF = VBGenerali.TrasformainCentPollici(200)
                    .Altezza = Altezza9
                    .AltezzaF = Altezza9
                    .AllineamentoF = StringAlignment.Near
                    .PosiX = PosizioneXIn + 10
                    .PosiY = PosizioneVerticale
                End With

            Catch ex As Exception
                MostraErrore(ex, "", "")
                Return False
            End Try

            PosizioneVerticale = PosizioneVerticale + (Altezza * 2)

            'stampa data etc
            RapportoAltezza = 1
            ' A date not later than DataErrata prints the placeholder __/__/____ in its place.
            Dim DataRichiesta As DateTime = Carriera.C_Carriera.D_DataCalcoloRicostruzione

            EtiPreruolo = "DataRichiesta ricostruzione carriera: "
            If DataRichiesta > CDate(DataErrata) Then
                EtiPreruolo = EtiPreruolo & "  " & DataRichiesta.ToShortDateString & "   "
            Else
                EtiPreruolo = EtiPreruolo & "  __/__/____"
            End If

            With DatiStampa(2, RigaStampata)
                .Nome = "Testo"
                .Testo = EtiPreruolo
                .Font = Font9B
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .RapportoAltezzaRiga = RapportoAltezza
                .Larghezza = VBGenerali.TrasformainCentPollici(100)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(100)
                .Altezza = Altezza9
                .AltezzaF = Altezza9
                .AllineamentoF = StringAlignment.Near
                .PosiX = PosizioneXIn + 10
                .PosiY = PosizioneVerticale

            End With
            PosizioneVerticale = PosizioneVerticale + (Altezza * 2)

            RapportoAltezza = 1

            ' The last line repeats the AnniPreruolo, MesiPreruolo and giorniPreruolo figures
            ' already printed in the summary line.
            Dim Anni As Integer = Carriera.C_Carriera.AnniPreruolo(True)
            Dim Mesi As Integer = Carriera.C_Carriera.MesiPreruolo(True)
            Dim giorni As Integer = Carriera.C_Carriera.giorniPreruolo(True)

            EtiPreruolo = "Alla data della richiesta sono attribuiti: Anni " & Anni.ToString & "; e Mesi " & Mesi.ToString & "; e giorni " & giorni.ToString

            With DatiStampa(3, RigaStampata)
                .Nome = "Testo"
                .Testo = EtiPreruolo
                .Font = Font9B
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .RapportoAltezzaRiga = RapportoAltezza
                .Larghezza = VBGenerali.TrasformainCentPollici(150)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(150)
                .Altezza = Altezza9
                .AltezzaF = Altezza9
                .AllineamentoF = StringAlignment.Near
                .PosiX = PosizioneXIn + 10
                .PosiY = PosizioneVerticale

            End With

        Catch ex As Exception
            MostraErrore(ex, "Stampa Corpo dati utili " & ex.StackTrace, "")
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Builds the calculation page: four text lines from Carriera, a 7-column table of years,
    ''' months and days, and a closing line naming the assigned classe. Here the first index is the
    ''' horizontal column (loop variable RigaStampata) and the second the line (ColonnaStampata).
    ''' The array is re-created ByRef, so whatever the caller passed is discarded. Returns False
    ''' after reporting an exception.
    ''' </summary>
    Private Function StampaCorpoRicostruzione_CalcoloRicostruzione(ByRef DatiStampa(,) As VbStampaFunzioni.TipoDatiStampa, ByRef TabellaDati As DataTable, ByRef IndiceCor As Integer, ByRef YIN As Integer, ByVal YFIN As Integer, ByVal e As Drawing.Printing.PrintPageEventArgs) As Boolean
        Try

            'Calcolo Ricostruzione

            Dim Altezza As Integer = Altezza8
            Dim AperturaX As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
            Dim PosizioneStampa As New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)
            Dim PosizioneXFin As Integer = VbStampaFunzioni.FoglioStampa.PosiXFIn
            Dim PosizioneYFin As Integer = VbStampaFunzioni.FoglioStampa.PosiYFin
            Dim PosizioneXIn As Integer = PosizioneStampa.X

            Dim QuanteColonne As Integer = 6
            Dim QuanteRighe As Integer = 7
            ReDim DatiStampa(QuanteRighe, QuanteColonne)

            Dim PosizioneY As Integer, RapportoAltezza As Integer

            Dim AperturaTabella As Integer

            ' Widths for the seven columns, indexed by the first array index: a 50-unit label
            ' column and six 15-unit number columns, 140 units in total.
            Dim DimensioneColonna(QuanteRighe) As Integer
            Dim PosizioneColonna(QuanteRighe) As Integer

            '-----------------------
            DimensioneColonna(1) = VBGenerali.TrasformainCentPollici(50)
            DimensioneColonna(2) = VBGenerali.TrasformainCentPollici(15)
            DimensioneColonna(3) = VBGenerali.TrasformainCentPollici(15)
            DimensioneColonna(4) = VBGenerali.TrasformainCentPollici(15)
            DimensioneColonna(5) = VBGenerali.TrasformainCentPollici(15)
            DimensioneColonna(6) = VBGenerali.TrasformainCentPollici(15)
            DimensioneColonna(7) = VBGenerali.TrasformainCentPollici(15)


            '-----------------------
            'posizione iniziale 
            AperturaTabella = 0
            For i = 1 To QuanteRighe
                AperturaTabella += DimensioneColonna(i)
            Next

            ' Centred the same way as the preruolo table, with 10 replacing a negative start.
            PosizioneColonna(1) = PosizioneXIn + ((AperturaX - AperturaTabella) / 2)
            If PosizioneColonna(1) < 0 Then
                PosizioneColonna(1) = 10
            End If

            '-----------------------

            For i = 2 To QuanteRighe

                PosizioneColonna(i) = PosizioneColonna(i - 1) + DimensioneColonna(i - 1)
            Next


            Dim ColonnaStampata As Integer = 1
            Dim PosizioneVerticale As Integer = YIN + (Altezza * 2) 'stampo il corpo
            RapportoAltezza = 1
            Dim RigaStampata As Integer

            '---------------------------------------
            Dim DataCalcolo As Date = Carriera.C_Carriera.DataCalcoloRicostruzione
            Dim EtiPreruolo As String = "Data conferma in ruolo: " & Carriera.C_Carriera.DataConfermainruolo
            With DatiStampa(1, ColonnaStampata) 'riga 1
                .Nome = "Testo"
                .Testo = EtiPreruolo
                .Font = Font9B
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .RapportoAltezzaRiga = RapportoAltezza
                .Larghezza = VBGenerali.TrasformainCentPollici(100)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(100)
                .Altezza = Altezza9
                .AltezzaF = Altezza9
                .AllineamentoF = StringAlignment.Near
                .PosiX = PosizioneXIn + 10
                .PosiY = PosizioneVerticale

            End With

            PosizioneVerticale = PosizioneVerticale + (Altezza * 2)

            EtiPreruolo = "Preruolo di cui si chiede la valutazione: Anni " & Carriera.C_Carriera.AnniPreruolo(True).ToString & "; Mesi "
            EtiPreruolo = EtiPreruolo & Carriera.C_Carriera.MesiPreruolo(True).ToString & ";  giorni " & Carriera.C_Carriera.giorniPreruolo(True).ToString

            With DatiStampa(2, ColonnaStampata) 'riga 2
                .Nome = "Testo"
                .Testo = EtiPreruolo
                .Font = Font9B
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .RapportoAltezzaRiga = RapportoAltezza
                .Larghezza = VBGenerali.TrasformainCentPollici(150)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(150)
                .Altezza = Altezza9
                .AltezzaF = Altezza9
                .AllineamentoF = StringAlignment.Near
                .PosiX = PosizioneXIn + 10
                .PosiY = PosizioneVerticale

            End With

            EtiPreruolo = "Militare:   Anni " & Carriera.C_Carriera.AnniMilitare(True).ToString & " -  Mesi " & Carriera.C_Carriera.MesiMilitare(True).ToString & "  -  Giorni " & Carriera.C_Carriera.giorniMilitare(True).ToString

            PosizioneVerticale = PosizioneVerticale + (Altezza * 2)

            With DatiStampa(3, ColonnaStampata) 'riga 3
                .Nome = "Testo"
                .Testo = EtiPreruolo
                .Font = Font9B
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .RapportoAltezzaRiga = RapportoAltezza
                .Larghezza = VBGenerali.TrasformainCentPollici(150)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(150)
                .Altezza = Altezza9
                .AltezzaF = Altezza9
                .AllineamentoF = StringAlignment.Near
                .PosiX = PosizioneXIn + 10
                .PosiY = PosizioneVerticale

            End With

            If Carriera.C_Carriera.CkCalcoloMetodoCassazione(False) = True Then 'riga 4
                EtiPreruolo = "Calcolo effettuatto SENZA riduzione del preruolo (sentenza Cassazione)"
            Else
                EtiPreruolo = "Calcolo effettuatto con riduzione del preruolo"
            End If

            PosizioneVerticale = PosizioneVerticale + (Altezza * 2)

            With DatiStampa(4, ColonnaStampata)      'riga 4
                .Nome = "Testo"
                .Testo = EtiPreruolo
                .Font = Font9B
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .RapportoAltezzaRiga = RapportoAltezza
                .Larghezza = VBGenerali.TrasformainCentPollici(150)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(150)
                .Altezza = Altezza9
                .AltezzaF = Altezza9
                .AllineamentoF = StringAlignment.Near
                .PosiX = PosizioneXIn + 10
                .PosiY = PosizioneVerticale

            End With

            '---------------------------------------

            RapportoAltezza = 1

            For ColonnaStampata = 2 To QuanteColonne
                For RigaStampata = 1 To QuanteRighe

                    Dim Larghezza As Integer = DimensioneColonna(RigaStampata)

                    With DatiStampa(RigaStampata, ColonnaStampata)
                        .Nome = "Testo"
                        .Testo = ""
                        .Font = Font9
                        .Coloretesto = Brushes.Black
                        .PennaRettangolo = PennaCor
                        .PennaTesto = PennaCor
                        .Larghezza = Larghezza
                        .LarghezzaF = Larghezza
                        .RapportoAltezzaRiga = RapportoAltezza
                        .Altezza = Altezza * 1.5
                        .AltezzaF = Altezza * 1.5
                        .ColoreRettangolo = Brushes.Black
                        .ColoraRettangolo = False
                        .DisegnaRettangolo = False
                        .RapportoAltezzaRiga = 1
                        .AllineamentoF = StringAlignment.Far
                        .PosiX = PosizioneColonna(RigaStampata)

                    End With

                Next

            Next


            PosizioneY = PosizioneVerticale + (Altezza * 3)

            For ColonnaStampata = 2 To QuanteColonne
                PosizioneY = PosizioneY + (Altezza * 1.5)

                For RigaStampata = 1 To QuanteRighe

                    DatiStampa(RigaStampata, ColonnaStampata).DisegnaRettangolo = True
                    DatiStampa(RigaStampata, ColonnaStampata).PosiY = PosizioneY

                Next
            Next

            'stampa le intestazioni della tabella di ricostruzione

            ColonnaStampata = 2

            DatiStampa(1, ColonnaStampata).Testo = ""
            DatiStampa(2, ColonnaStampata).Testo = "Ai fini giuridici ed economci"
            DatiStampa(2, ColonnaStampata).LarghezzaF = DimensioneColonna(2) + DimensioneColonna(3) + DimensioneColonna(4)
            DatiStampa(2, ColonnaStampata).Larghezza = DimensioneColonna(2) + DimensioneColonna(3) + DimensioneColonna(4)
            DatiStampa(2, ColonnaStampata).AllineamentoF = StringAlignment.Center
            DatiStampa(3, ColonnaStampata).Nome = ""
            DatiStampa(4, ColonnaStampata).Nome = ""
            DatiStampa(5, ColonnaStampata).Testo = "Ai Soli Fini economici"
            DatiStampa(5, ColonnaStampata).LarghezzaF = DimensioneColonna(5) + DimensioneColonna(6) + DimensioneColonna(7)
            DatiStampa(5, ColonnaStampata).Larghezza = DimensioneColonna(2) + DimensioneColonna(3) + DimensioneColonna(4)
            DatiStampa(5, ColonnaStampata).AllineamentoF = StringAlignment.Center
            DatiStampa(6, ColonnaStampata).Nome = ""
            DatiStampa(7, ColonnaStampata).Nome = ""

            ColonnaStampata += 1

            DatiStampa(2, ColonnaStampata).Testo = "Anni"
            DatiStampa(3, ColonnaStampata).Testo = "Mesi"
            DatiStampa(4, ColonnaStampata).Testo = "Giorni"
            DatiStampa(5, ColonnaStampata).Testo = "Anni"
            DatiStampa(6, ColonnaStampata).Testo = "Mesi"
            DatiStampa(7, ColonnaStampata).Testo = "Giorni"

            ColonnaStampata += 1

            DatiStampa(1, ColonnaStampata).Testo = "Anzianità complessiva preruolo"
            DatiStampa(2, ColonnaStampata).Testo = Carriera.C_Carriera.AnniPreRuoloGiur.ToString
            DatiStampa(3, ColonnaStampata).Testo = Carriera.C_Carriera.MesiPreRuoloGiur.ToString
            DatiStampa(4, ColonnaStampata).Testo = Carriera.C_Carriera.GiorniPreRuoloGiur.ToString
            DatiStampa(5, ColonnaStampata).Testo = Carriera.C_Carriera.AnniPreRuoloEcon.ToString
            DatiStampa(6, ColonnaStampata).Testo = Carriera.C_Carriera.MesiPreRuoloEcon.ToString
            DatiStampa(7, ColonnaStampata).Testo = Carriera.C_Carriera.GiorniPreRuoloEcon.ToString

            ColonnaStampata += 1


            DatiStampa(1, ColonnaStampata).Testo = "Anzianità di ruolo con militare"
            DatiStampa(2, ColonnaStampata).Testo = Carriera.C_Carriera.AnniRuolo.ToString
            DatiStampa(3, ColonnaStampata).Testo = Carriera.C_Carriera.MesiRuolo.ToString
            DatiStampa(4, ColonnaStampata).Testo = Carriera.C_Carriera.GiorniRuolo.ToString
            ColonnaStampata += 1

            DatiStampa(1, ColonnaStampata).Testo = "Totale"
            DatiStampa(2, ColonnaStampata).Testo = Carriera.C_Carriera.AnniGiuridiciConfermaRuolo.ToString
            DatiStampa(3, ColonnaStampata).Testo = Carriera.C_Carriera.MesiGiuridiciConfermaRuolo
            DatiStampa(4, ColonnaStampata).Testo = Carriera.C_Carriera.GiorniGiuridiciConfermaRuolo
            DatiStampa(5, ColonnaStampata).Testo = Carriera.C_Carriera.AnniPreRuoloEcon.ToString
            DatiStampa(6, ColonnaStampata).Testo = Carriera.C_Carriera.MesiPreRuoloEcon.ToString
            DatiStampa(7, ColonnaStampata).Testo = Carriera.C_Carriera.GiorniPreRuoloEcon.ToString

            ReDim Preserve DatiStampa(QuanteRighe, QuanteColonne + 1)

            ColonnaStampata += 1
            Dim nomeclasse As String
            Dim TestoVariabiletot As String
            TestoVariabiletot = Carriera.C_Carriera.AnniTotaleConfermaRuolo
            nomeclasse = Carriera.C_Carriera.NomeClasseAssegnataRicostruzione

            EtiPreruolo = "A decorrerre dal " & Carriera.C_Carriera.DataConfermainruolo & "è assegnata la posizione economica_  " & nomeclasse

            ' PosizioneVerticale still points at the fourth text line, because the table used
            ' PosizioneY. Fifteen Font8 rows down clears the table, whose last line ends 12 rows
            ' down (10.5 plus its 1.5 height).
            PosizioneVerticale = PosizioneVerticale + (Altezza * 15)

            'scrittura della classe NomeClasseAssegnataRicostruzione

            With DatiStampa(1, ColonnaStampata)
                .Nome = "Testo"
                .Testo = EtiPreruolo
                .Font = Font9B
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .RapportoAltezzaRiga = RapportoAltezza
                .Larghezza = VBGenerali.TrasformainCentPollici(210)
                .LarghezzaF = VBGenerali.TrasformainCentPollici(210)
                .Altezza = Altezza9
                .AltezzaF = Altezza9
                .AllineamentoF = StringAlignment.Near
                .PosiX = PosizioneXIn + 10
                .PosiY = PosizioneVerticale

            End With

        Catch ex As Exception
            MostraErrore(ex, "Ricostruzione", "")
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Prints the page-3 development table directly: a heading row, then one row per DatiCarriera
    ''' row across eight columns. One array of eight entries is reused for the headings and for
    ''' every row. Each entry is drawn with StampaTestoCor as soon as it is set, before the next row
    ''' overwrites it. Returns False only when an exception escapes the row loop.
    ''' </summary>
    Private Function StampaCorpoRicostruzione_SviluppoCarriera(ByRef DatiCarriera As DataTable, ByRef IndiceCor As Integer, ByRef YIN As Integer, ByVal YFIN As Integer, ByVal e As Drawing.Printing.PrintPageEventArgs) As Boolean

        Dim Altezza As Integer = Altezza8
        Dim AperturaX As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
        Dim PosizioneStampa As New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)
        Dim PosizioneXFin As Integer = VbStampaFunzioni.FoglioStampa.PosiXFIn
        Dim PosizioneYFin As Integer = VbStampaFunzioni.FoglioStampa.PosiYFin
        Dim PosizioneXIn As Integer = PosizioneStampa.X

        Dim QuanteColonne As Integer = DatiCarriera.Rows.Count + 10

        Dim RapportoAltezza As Integer

        Dim AperturaTabella As Integer

        Dim QuanteRighePreruolo As Integer = 8

        Dim NomeColonnaDB(QuanteRighePreruolo) As String
        Dim NomeColonnaStampa(QuanteRighePreruolo) As String
        Dim DatiStampaColonna(QuanteRighePreruolo) As VbStampaFunzioni.TipoDatiStampa
        Dim PosizioneColonna(QuanteRighePreruolo) As Integer
        Dim DimensioneColonna(QuanteRighePreruolo) As Integer

        Dim RigaStampata As Integer = 1
        Dim PosizioneVerticale As Integer = YIN + (Altezza * 2) 'stampo il corpo
        RapportoAltezza = 1
        Dim TestoPreruolo As String = CStr(Carriera.C_Carriera.AnniPreruolo(True))
        Dim EtiPreruolo As String = "Sviluppo della carriera"

        'intestazione anni

        NomeColonnaStampa(1) = "Data"
        NomeColonnaStampa(2) = "Motivazione"
        NomeColonnaStampa(3) = "Classe Retrib."
        NomeColonnaStampa(4) = "Scatto Stip."
        NomeColonnaStampa(5) = "Anni Giur."
        NomeColonnaStampa(6) = "Mesi Giur."
        NomeColonnaStampa(7) = "Anni Econ."
        NomeColonnaStampa(8) = "Mesi Econ."

        '--------------stampo le intestazioni------------
        DimensioneColonna(1) = VBGenerali.TrasformainCentPollici(20)
        DimensioneColonna(2) = VBGenerali.TrasformainCentPollici(48)
        DimensioneColonna(3) = VBGenerali.TrasformainCentPollici(12)
        DimensioneColonna(4) = VBGenerali.TrasformainCentPollici(12)
        DimensioneColonna(5) = VBGenerali.TrasformainCentPollici(10)
        DimensioneColonna(6) = VBGenerali.TrasformainCentPollici(10)
        DimensioneColonna(7) = VBGenerali.TrasformainCentPollici(10)
        DimensioneColonna(8) = VBGenerali.TrasformainCentPollici(10)

        '-----------------------
        'posizione iniziale 
        AperturaTabella = 0
        For i = 1 To QuanteRighePreruolo
            AperturaTabella += DimensioneColonna(i)
        Next

        ' The centring offset is measured from 0 and then raised to PosiXIn if smaller. With a
        ' width of 750 and a total of 500 the start is 125; with a total of 700, the offset of 25
        ' would be replaced by PosiXIn.
        PosizioneColonna(1) = (AperturaX - AperturaTabella) / 2
        If PosizioneColonna(1) < PosizioneXIn Then
            PosizioneColonna(1) = PosizioneXIn
        End If

        '--------------------

        For i = 2 To QuanteRighePreruolo
            PosizioneColonna(i) = PosizioneColonna(i - 1) + DimensioneColonna(i - 1)
        Next

        RigaStampata += 1

        ' The heading row is placed 70 converted units below PosiYIn, and data rows follow below
        ' it.
        PosizioneVerticale = PosizioneStampa.Y + VBGenerali.TrasformainCentPollici(70) 'CentimetroY

        For i = 1 To QuanteRighePreruolo
            With DatiStampaColonna(i)
                .Nome = "Nome"

                .Testo = NomeColonnaStampa(i)
                .Font = Font9
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 2.1
                .Larghezza = DimensioneColonna(i)
                .LarghezzaF = DimensioneColonna(i)
                .AllineamentoF = StringAlignment.Center
                .PosiX = PosizioneColonna(i)

                .PosiY = PosizioneVerticale
            End With
            ' Drawn at once, because the same entry is rewritten for every data row.
            StampaTestoCor(DatiStampaColonna(i), e)


        Next
        ' Data rows start 2.5 Font8 rows below the heading Y and are two rows tall each.
        PosizioneVerticale = PosizioneVerticale + (Altezza * 2.5)

        RigaStampata += 1
        RapportoAltezza = 2
        Try


            For Each riga As DataRow In DatiCarriera.Rows
                Try
                    For ColonnaStampata As Integer = 1 To QuanteRighePreruolo
                        Dim allineamento As StringAlignment = StringAlignment.Center
                        Try


                            Select Case ColonnaStampata
                                Case 1
                                    ' The date goes through CDate and prints in the current
                                    ' culture's short format; the other columns are assigned as
                                    ' they come from the row.
                                    DatiStampaColonna(ColonnaStampata).Testo = CDate(riga("DataCorrente")).ToShortDateString
                                Case 2
                                    DatiStampaColonna(ColonnaStampata).Testo = riga("C_NomeMotivazione")
                                    allineamento = StringAlignment.Near
                                Case 3
                                    DatiStampaColonna(ColonnaStampata).Testo = riga("NomeClasseStip")
                                Case 4
                                    DatiStampaColonna(ColonnaStampata).Testo = riga("ScattoStip")
                                Case 5
                                    DatiStampaColonna(ColonnaStampata).Testo = riga("AnniGiuridici")
                                Case 6
                                    DatiStampaColonna(ColonnaStampata).Testo = riga("MesiGiuridici")
                                Case 7
                                    DatiStampaColonna(ColonnaStampata).Testo = riga("AnniEconomici")
                                Case 8
                                    DatiStampaColonna(ColonnaStampata).Testo = riga("MesiEconomici")
                            End Select

                            With DatiStampaColonna(ColonnaStampata)
                                .Nome = NomeColonnaStampa(ColonnaStampata)
                                .Font = Font9
                                .Coloretesto = Brushes.Black
                                .PennaRettangolo = PennaCor
                                .PennaTesto = PennaCor
                                .ColoreRettangolo = Brushes.Black
                                .ColoraRettangolo = False
                                .DisegnaRettangolo = True
                                .RapportoAltezzaRiga = RapportoAltezza
                                .Altezza = Altezza * RapportoAltezza
                                .AltezzaF = Altezza * RapportoAltezza
                                .Larghezza = DimensioneColonna(ColonnaStampata)
                                .LarghezzaF = DimensioneColonna(ColonnaStampata)
                                .AllineamentoF = allineamento
                                .PosiX = PosizioneColonna(ColonnaStampata)

                                .PosiY = PosizioneVerticale

                            End With

                            StampaTestoCor(DatiStampaColonna(ColonnaStampata), e)
                        Catch ex As Exception
                            ' A value that fails to convert, such as a DBNull, lands here. That
                            ' cell is not drawn for this row, while the row's other cells still
                            ' are.
                            MostraErrore(ex, "Colonne" & ColonnaStampata & " Riga " & RigaStampata, "")
                        End Try

                    Next ColonnaStampata
                    RigaStampata += 1
                    PosizioneVerticale = PosizioneVerticale + (Altezza * RapportoAltezza)
                Catch ex As Exception
                    MostraErrore(ex, "Righe", "")
                End Try

            Next riga
        Catch ex As Exception
            MostraErrore(ex, "", "")
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Prints one page of the salary table, starting at row IndiceCor: a bold title, a 14-column
    ''' heading row, then rows until the page limit or the end of the table. Both outcomes return
    ''' True, with IndiceCor set to the last row drawn or to the row count. False is returned only
    ''' when an exception escapes the row loop. Like the development table, it reuses one array of
    ''' 14 entries and draws each entry as soon as it is filled.
    ''' </summary>
    Private Function StampaTabellaStipendi(ByRef DatiTabella As DataTable, ByRef IndiceCor As Integer, ByRef YIN As Integer, ByVal YFIN As Integer, ByVal e As Drawing.Printing.PrintPageEventArgs) As Boolean
        Dim Altezza As Integer = Altezza8
        Dim AperturaX As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
        Dim PosizioneStampa As New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)
        Dim PosizioneXFin As Integer = VbStampaFunzioni.FoglioStampa.PosiXFIn
        Dim PosizioneYFin As Integer = VbStampaFunzioni.FoglioStampa.PosiYFin
        Dim PosizioneXIn As Integer = PosizioneStampa.X

        Dim RigheTotali As Integer = DatiTabella.Rows.Count
        Dim QuanteColonne As Integer = 14

        Dim AperturaTabella As Integer

        Dim NomeColonnaDB(QuanteColonne) As String
        Dim NomeColonnaStampa(QuanteColonne) As String
        Dim IntestazioniColonne(QuanteColonne) As String
        Dim DatiTitolo As VbStampaFunzioni.TipoDatiStampa
        Dim DatiStampaColonna(QuanteColonne) As VbStampaFunzioni.TipoDatiStampa

        Dim PosizioneColonna(QuanteColonne) As Integer
        Dim DimensioneColonna(QuanteColonne) As Integer

        ' Page-full limit: the page-number Y used by the page handler, minus two Font8 rows.
        Dim StampaY As Single = VbStampaFunzioni.FoglioStampa.PosiYIn + VBGenerali.TrasformainCentPollici(278) - (Altezza * 2)

        '-----------------------
        Dim RigaStampata As Integer = 1
        Dim PosizioneVert As Integer = YIN + (Altezza * 2) 'stampo il corpo
        Dim RapportoAltezza03 As Integer = 1 ' rapporto Altezza righe

        'scrittura importi stipendiali

        Dim TestoVariabile3 As String = "Importi stipendio"

        With DatiTitolo
            .Nome = "Testo"
            .Testo = TestoVariabile3
            .Font = Font9B
            .Coloretesto = Brushes.Black
            .PennaRettangolo = PennaCor
            .PennaTesto = PennaCor
            .RapportoAltezzaRiga = RapportoAltezza03
            .Larghezza = VBGenerali.TrasformainCentPollici(100)
            .LarghezzaF = VBGenerali.TrasformainCentPollici(100)
            .Altezza = Altezza9
            .AltezzaF = Altezza9
            .AllineamentoF = StringAlignment.Near
            .PosiX = PosizioneXIn + 10
            .PosiY = PosizioneVert

        End With

        ' The title is drawn at YIN + 2 Font8 rows, above the heading row, which is placed
        ' independently of YIN.
        StampaTestoCor(DatiTitolo, e)

        IntestazioniColonne(1) = "Data"
        IntestazioniColonne(2) = "Motivazione"
        IntestazioniColonne(3) = "Classe"
        IntestazioniColonne(4) = "Scatto"
        IntestazioniColonne(5) = "Valuta"
        IntestazioniColonne(6) = "Totale"
        IntestazioniColonne(7) = "Stipendio"
        IntestazioniColonne(8) = "Indennita Funzione"
        IntestazioniColonne(9) = "Compenso Aggiuntivo"
        IntestazioniColonne(10) = "Elemento Perequativo"
        IntestazioniColonne(11) = "Contingenza"
        IntestazioniColonne(12) = "Vacanza"
        IntestazioniColonne(13) = "AdPersonam"
        IntestazioniColonne(14) = "Aumento"

        DimensioneColonna(1) = VBGenerali.TrasformainCentPollici(19)
        DimensioneColonna(2) = VBGenerali.TrasformainCentPollici(27)
        DimensioneColonna(3) = VBGenerali.TrasformainCentPollici(5)
        DimensioneColonna(4) = VBGenerali.TrasformainCentPollici(5)
        DimensioneColonna(5) = VBGenerali.TrasformainCentPollici(5)
        DimensioneColonna(6) = VBGenerali.TrasformainCentPollici(16)
        DimensioneColonna(7) = VBGenerali.TrasformainCentPollici(16)

        DimensioneColonna(8) = VBGenerali.TrasformainCentPollici(14)
        DimensioneColonna(9) = VBGenerali.TrasformainCentPollici(14)
        DimensioneColonna(10) = VBGenerali.TrasformainCentPollici(14)
        DimensioneColonna(11) = VBGenerali.TrasformainCentPollici(16)
        DimensioneColonna(12) = VBGenerali.TrasformainCentPollici(14)
        DimensioneColonna(13) = VBGenerali.TrasformainCentPollici(14)
        DimensioneColonna(14) = VBGenerali.TrasformainCentPollici(14)

        ' NomeColonnaStampa holds the table column names read from each row, while
        ' IntestazioniColonne holds the printed headings.
        NomeColonnaStampa(1) = "DataCorrente"
        NomeColonnaStampa(2) = "C_NomeMotivazione"
        NomeColonnaStampa(3) = "AnnoClasseStipendio"
        NomeColonnaStampa(4) = "PosizioneStipendio"
        NomeColonnaStampa(5) = "Valuta"
        NomeColonnaStampa(6) = "Totale"
        NomeColonnaStampa(7) = "Stipendio"

        NomeColonnaStampa(8) = "IndennitaFunzione"
        NomeColonnaStampa(9) = "CompensoAggiuntivo"
        NomeColonnaStampa(10) = "ElementoPerequativo"
        NomeColonnaStampa(11) = "Contingenza"
        NomeColonnaStampa(12) = "Vacanza"
        NomeColonnaStampa(13) = "AdPersonam"
        NomeColonnaStampa(14) = "Aumento"

        '-----------------------
        'posizione iniziale 
        AperturaTabella = 0
        For i = 1 To QuanteColonne
            AperturaTabella += DimensioneColonna(i)
        Next

        ' Centring as in the development table: offset from 0, raised to PosiXIn if smaller.
        PosizioneColonna(1) = (AperturaX - AperturaTabella) / 2
        If PosizioneColonna(1) < PosizioneXIn Then
            PosizioneColonna(1) = PosizioneXIn
        End If

        '-----------------------
        For i = 2 To QuanteColonne

            PosizioneColonna(i) = PosizioneColonna(i - 1) + DimensioneColonna(i - 1)
        Next

        Dim ColonnaStampata As Integer

        '---------------------------------------

        RigaStampata += 1
        PosizioneVert = PosizioneStampa.Y + VBGenerali.TrasformainCentPollici(70) 'CentimetroY

        'intestazioni

        For ColonnaStampata = 1 To QuanteColonne

            With DatiStampaColonna(ColonnaStampata)
                .Nome = "Nome"
                .Testo = IntestazioniColonne(ColonnaStampata)
                .Font = Font8
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 2.1
                .Larghezza = DimensioneColonna(ColonnaStampata)
                .LarghezzaF = DimensioneColonna(ColonnaStampata)
                .AllineamentoF = StringAlignment.Center
                .PosiX = PosizioneColonna(ColonnaStampata)

                .PosiY = PosizioneVert


            End With

            StampaTestoCor(DatiStampaColonna(ColonnaStampata), e)

        Next

        PosizioneVert = PosizioneVert + (Altezza * 2.5)

        RigaStampata += 1
        RapportoAltezza03 = 2

        Dim Allineamento As StringAlignment

        Try
            ' The range starts at IndiceCor, which is the row after the last one printed on the
            ' previous page because the caller adds 1. If the table has no rows, this range is
            ' empty and the page carries only its headings before the section ends.
            For RigaRileggere As Integer = IndiceCor To DatiTabella.Rows.Count - 1
                Dim Riga As DataRow = DatiTabella.Rows(RigaRileggere)

                Try
                    Dim NumeroDecimali As String = "N2"

                    ' Riga(8) is the ninth column by position, not by name. When it equals "L",
                    ' the amounts print without decimals, otherwise with two; with en-US
                    ' formatting, 1234.5 prints as 1,235 or as 1,234.50.
                    If Riga(8) = "L" Then
                        NumeroDecimali = "N0"

                    End If

                    For ColonnaStampata = 1 To QuanteColonne

                        Allineamento = StringAlignment.Far
                        ' Columns 6 to 14 go through CDec before formatting. That conversion sits
                        ' outside the per-cell Try, so a value it cannot convert ends the row at
                        ' that column: the row's remaining cells are not drawn and PosizioneVert
                        ' is not advanced.
                        If ColonnaStampata > 5 Then
                            DatiStampaColonna(ColonnaStampata).Testo = CDec(Riga(NomeColonnaStampa(ColonnaStampata))).ToString(NumeroDecimali)
                        Else
                            DatiStampaColonna(ColonnaStampata).Testo = Riga(NomeColonnaStampa(ColonnaStampata))
                        End If

                        Try


                            ' Columns 1, 3, 4 and 5 are centred and column 2 is left-aligned. The
                            ' amounts in columns 6 to 14 keep the right alignment set above.
                            Select Case ColonnaStampata
                                Case 1, 3, 4, 5
                                    Allineamento = StringAlignment.Center

                                Case 2
                                    Allineamento = StringAlignment.Near
                            End Select

                            DatiStampaColonna(ColonnaStampata).Nome = NomeColonnaStampa(ColonnaStampata)
                            DatiStampaColonna(ColonnaStampata).Font = Font8
                            DatiStampaColonna(ColonnaStampata).Coloretesto = Brushes.Black
                            DatiStampaColonna(ColonnaStampata).PennaRettangolo = PennaCor
                            DatiStampaColonna(ColonnaStampata).PennaTesto = PennaCor
                            DatiStampaColonna(ColonnaStampata).ColoreRettangolo = Brushes.Black
                            DatiStampaColonna(ColonnaStampata).ColoraRettangolo = False
                            DatiStampaColonna(ColonnaStampata).DisegnaRettangolo = True
                            DatiStampaColonna(ColonnaStampata).RapportoAltezzaRiga = RapportoAltezza03
                            DatiStampaColonna(ColonnaStampata).Altezza = Altezza * RapportoAltezza03
                            DatiStampaColonna(ColonnaStampata).AltezzaF = Altezza * RapportoAltezza03
                            DatiStampaColonna(ColonnaStampata).Larghezza = DimensioneColonna(ColonnaStampata)
                            DatiStampaColonna(ColonnaStampata).LarghezzaF = DimensioneColonna(ColonnaStampata)
                            DatiStampaColonna(ColonnaStampata).AllineamentoF = Allineamento
                            DatiStampaColonna(ColonnaStampata).PosiX = PosizioneColonna(ColonnaStampata)

                            DatiStampaColonna(ColonnaStampata).PosiY = PosizioneVert

                            StampaTestoCor(DatiStampaColonna(ColonnaStampata), e)
                        Catch ex As Exception
                            MostraErrore(ex, "Colonne" & ColonnaStampata & " Riga " & RigaStampata, "")
                        End Try

                    Next ColonnaStampata

                    ' Each row that completes moves the next one down by two Font8 rows.
                    PosizioneVert = PosizioneVert + (Altezza * RapportoAltezza03)
                Catch ex As Exception
                    MostraErrore(ex, "Righe Tabella Stipendi", "")
                End Try

                ' The page-full test is skipped on the last row, so that row is always reported
                ' through the end-of-rows test below.
                If PosizioneVert > StampaY AndAlso RigaRileggere < DatiTabella.Rows.Count - 1 Then
                    IndiceCor = RigaRileggere
                    Return True
                End If

                If RigaRileggere >= DatiTabella.Rows.Count - 1 Then
                    ' The row count, one past the last index, is what makes the caller's
                    ' PartenzaStipendio > Count − 1 test end the salary section.
                    IndiceCor = DatiTabella.Rows.Count
                    Return True
                End If

            Next RigaRileggere
        Catch ex As Exception
            MostraErrore(ex, "", "")
            Return False
        End Try

        Return True

    End Function

End Class
