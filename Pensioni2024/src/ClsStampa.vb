Imports System.Drawing
Imports System.IO.IsolatedStorage
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports VB = Microsoft.VisualBasic

Imports VBChiusuraGestionale

Imports VBClassiStampa
Imports VBClassiStampa.clsStampaCorpoReport
Imports Pensioni_2024.ModdgvUtili
Imports System.Windows.Forms


''' <summary>
''' Builds and previews the calculator's reports. Assigning Nometabella picks the report and starts
''' the job. Each report has its own PrintPage handler, which fills arrays of text items (header,
''' body, footer) and draws them with StampaTestoCor.
''' </summary>
Public Class ClsStampa
    Inherits ClsStampaCorpoReporter
    ''' <summary>
    ''' Read only by StampaInizioReport_No_Pensione, which takes the name, sex, birth date, both
    ''' hiring dates and the role code from it. StampaInizioReport and the document names built in
    ''' StampaTab read DatiAnagrafe instead, so the two objects must describe the same person for
    ''' the headers and titles to agree.
    ''' </summary>
    Friend Anagrafe As ClsAnagrafe


    Private _DatoErrore As String = "Stampa: "
    ''' <summary>
    ''' Written only by the Nometabella setter, with the result of StampaTab. It is False after an
    ''' unknown report name or after an exception escapes StampaTab. It is True once the preview
    ''' dialog has been shown and closed.
    ''' </summary>
    Friend StampaEffettuata As Boolean = False
    'valore interno.
    'potrebbe anche non essere errato ma per accordo indica che
    'è errato e per che cosa
    Friend ValoreErrato As Integer = -1000
    ''' <summary>
    ''' Backing field of BakRigaIniziale. The page handlers keep their row position in Static
    ''' locals, not in this field.
    ''' </summary>
    Private _RigaIniziale As Integer
    ''' <summary>
    ''' Backing field of BakRigaFinale. It is read and written only through that property.
    ''' </summary>
    Private _RigaFinale As Integer
    ''' <summary>
    ''' Backing field of BakRighePerPagina. The salary summary page uses its own fixed NrDaStampare
    ''' of 25 rows per page, not this value.
    ''' </summary>
    Private _RighePerPagina As Integer

    'mio
    Friend NomiColonne As DataTable
    '
    Friend DatiStampa As TipoDatiStampa
    ''' <summary>
    ''' StampaTab sets this to a fixed text for an unknown report name, or to the exception message
    ''' when a general exception is caught. Nothing here clears it when a new job starts, so it
    ''' holds a meaningful message only when StampaEffettuata is False.
    ''' </summary>
    Friend DatoErrore As String = ""

    '
    Friend TabellaDati As New DataTable

    ''' <summary>
    ''' Read only by the end-of-service allowance report.
    ''' </summary>
    Friend TabellaDati_2 As New DataTable


    ''' <summary>
    ''' Source grid for the salary summary, average salary, contribution amount and manager pay
    ''' reports. It must be set before Nometabella.
    ''' </summary>
    Friend GrigliaDati As DataGridView

    Friend Rigadati As DataRow

    ''' <summary>
    ''' Holds the last name assigned through Nometabella. StampaTab reads this field, not a
    ''' parameter, to choose the report with an exact Select Case match.
    ''' </summary>
    Private _Nometabella As String

    ''' <summary>
    ''' The one document every report runs through. StampaTab copies printer and page settings into
    ''' it and attaches the chosen PrintPage handler before handing it to the preview dialog.
    ''' </summary>
    Private _StampaTabella As New Printing.PrintDocument
    ''' <summary>
    ''' Preview dialog used by StampaTab. Calling ShowDialog on it is what raises the PrintPage
    ''' calls that draw every page.
    ''' </summary>
    Private frmAnteprima As New ClsPrintPreviewDialogSelectPrinter
    Private frmAnteprimaRic As New PrintPreviewDialog

    ''' <summary>
    ''' Read only by the pension data page.
    ''' </summary>
    Friend RigaDatiUtiliPensione As DataRow

    ''' <summary>
    ''' Plain wrapper around _RigaIniziale with no checks. Any integer, negative values included, is
    ''' stored as given.
    ''' </summary>
    Public Property BakRigaIniziale() As Integer
        Get
            Return _RigaIniziale
        End Get
        Set(Value As Integer)
            _RigaIniziale = Value
        End Set
    End Property

    ''' <summary>
    ''' Plain wrapper around _RigaFinale. Values are stored without any range check.
    ''' </summary>
    Public Property BakRigaFinale() As Integer

        Get
            Return _RigaFinale
        End Get
        Set(Value As Integer)
            _RigaFinale = Value
        End Set
    End Property

    ''' <summary>
    ''' Plain wrapper around _RighePerPagina. Zero or negative values are accepted as they are.
    ''' </summary>
    Public Property BakRighePerPagina() As Integer

        Get
            Return _RighePerPagina
        End Get
        Set(Value As Integer)
            _RighePerPagina = Value
        End Set
    End Property

    ''' <summary>
    ''' Assigning a name runs the whole print job at once. StampaTab opens the preview dialog and
    ''' blocks until it closes, and StampaEffettuata then holds its result. DatiAnagrafe,
    ''' TabellaDati, TabellaDati_2, GrigliaDati and RigaDatiUtiliPensione must already be set,
    ''' because the page handlers read them while the dialog is open.
    ''' </summary>
    Friend WriteOnly Property Nometabella As String
        Set(value As String)
            ' The name must be stored before StampaTab runs, because StampaTab chooses the report
            ' from this field.
            _Nometabella = value
            ' The call is synchronous, so StampaEffettuata already holds the outcome when the
            ' assignment to Nometabella returns to the caller.
            StampaEffettuata = StampaTab()
        End Set
    End Property

    ''' <summary>
    ''' Returns False when the name matches no report (DatoErrore then says so) or when any
    ''' exception escapes. True only means the preview dialog was shown and closed, not that
    ''' anything reached a printer.
    ''' </summary>
    Private Function StampaTab() As Boolean
        ' Exceptions from copying the settings, from reading DatiAnagrafe for the document name,
        ' or from ShowDialog all end in one of the two Catch blocks below, and each of them makes
        ' the result False.
        Try
            ''''''''''''''''''' tabella
            With _StampaTabella
                '
                'http://www.java2s.com/Tutorial/VB/0280__Print/ImplementingPrinterSettings.htm
                .PrinterSettings = DocumentoCampione.PrinterSettings
                ' Copying these first means each report starts from the printer and paper set on
                ' DocumentoCampione. The Select Case below then changes only the orientation and
                ' the document name.
                .DefaultPageSettings = DocumentoCampione.DefaultPageSettings

                ' Each key must match the caller's string exactly, including case and spaces
                ' ("Emolumenti Dirigente" has a space). An unknown name returns before the dialog
                ' opens.
                Select Case _Nometabella
                    Case "StampaPaginaBase"
                        ' The document name is built from DatiAnagrafe. If DatiAnagrafe is
                        ' Nothing, this line throws, and the general Catch turns the error into
                        ' DatoErrore. The base page uses the same title as the career report.
                        .DocumentName = DatiAnagrafe.Cognome & " " & DatiAnagrafe.Nome & "     -   Stampa Carriera"

                        .DefaultPageSettings.Landscape = False
                        ' AddHandler runs on every job for the branch taken. The attached handler
                        ' then runs once for each page while the preview is open.
                        AddHandler _StampaTabella.PrintPage, AddressOf StampaPaginaBase_StampaPagina
                    Case "StampaCarriera"
                        .DocumentName = DatiAnagrafe.Cognome & " " & DatiAnagrafe.Nome & "     -   Stampa Carriera"

                        .DefaultPageSettings.Landscape = False
                        AddHandler _StampaTabella.PrintPage, AddressOf StampaCarriera_StampaPagina

                    Case "StampaDatiUtiliPensione"
                        ' The pension data page does not read DocumentName. Its header title is a
                        ' fixed text inside its own handler.
                        .DocumentName = DatiAnagrafe.Cognome & " " & DatiAnagrafe.Nome & " Dati Utili Pensione "

                        .DefaultPageSettings.Landscape = False
                        AddHandler _StampaTabella.PrintPage, AddressOf StampaDatiUtiliPensione_StampaPagina

                    Case "StipendioMese"
                        ' The monthly salary and end-of-service allowance handlers print
                        ' DocumentName as their header title. The text built here, spaces
                        ' included, is exactly what appears at the top of those pages.
                        .DocumentName = DatiAnagrafe.Cognome & " " & DatiAnagrafe.Nome & "     -   Stampa Stipendio Mensile"

                        .DefaultPageSettings.Landscape = False
                        AddHandler _StampaTabella.PrintPage, AddressOf StampaStipendioMese_StampaPagina

                    Case "CalcolaTFS"
                        .DocumentName = DatiAnagrafe.Cognome & " " & DatiAnagrafe.Nome & "     -   Stampa TFS"

                        .DefaultPageSettings.Landscape = False
                        ' Besides TabellaDati, the allowance handler reads TabellaDati_2 while the
                        ' preview is open.
                        AddHandler _StampaTabella.PrintPage, AddressOf StampaTFS_StampaPagina
                    Case "MontanteContributivo"
                        .DocumentName = DatiAnagrafe.Cognome & " " & DatiAnagrafe.Nome & "     -   Stampa Montante Contributivo"

                        .DefaultPageSettings.Landscape = False
                        AddHandler _StampaTabella.PrintPage, AddressOf StampaMontanteContributivo_StampaPagina
                    Case "StampaRiepilogoStipendi"
                        .DocumentName = DatiAnagrafe.Cognome & " " & DatiAnagrafe.Nome & "     -   Stampa Riepilogo Stipendi"

                        ' Only the salary summary and the manager pay reports print landscape. All
                        ' the others print portrait.
                        .DefaultPageSettings.Landscape = True
                        AddHandler _StampaTabella.PrintPage, AddressOf StampaRiepilogoImportiStipendi_StampaPagina
                    Case "StampaStipendioMedio"
                        .DocumentName = DatiAnagrafe.Cognome & " " & DatiAnagrafe.Nome & "     -   Stampa Stipendio Medio"

                        .DefaultPageSettings.Landscape = False
                        AddHandler _StampaTabella.PrintPage, AddressOf StampaStipendioMedio_StampaPagina
                    Case "Emolumenti Dirigente"
                        .DocumentName = DatiAnagrafe.Cognome & " " & DatiAnagrafe.Nome & "     -   Stampa Emolumenti Dirigente"

                        .DefaultPageSettings.Landscape = True
                        AddHandler _StampaTabella.PrintPage, AddressOf StampaEmolumentiDirigente_StampaPagina
                    Case Else
                        ' This fixed message is the only trace of an unknown name. No handler is
                        ' attached and the dialog is not opened.
                        DatoErrore = "Nome Tabella errata"
                        Return False
                End Select


            End With

            ' The preview dialog raises PrintPage for every page, so all drawing happens inside
            ' ShowDialog.
            frmAnteprima.Document = _StampaTabella
            frmAnteprima.ShowDialog()

        Catch ex As SyntaxErrorException
            ' A SyntaxErrorException is shown to the user with its stack trace and leaves
            ' DatoErrore unchanged. Every other exception is not shown to the user and only fills
            ' DatoErrore.
            VBGenerali.MostraErrore(ex, ex.StackTrace, "")
            Return False
        Catch ex As Exception
            ' The message of any other exception replaces whatever DatoErrore held before.
            DatoErrore = ex.Message
            Return False
        End Try

        Return True

    End Function


    ''' <summary>
    ''' Handler for the StampaPaginaBase key. It reads the same career table and grid as
    ''' StampaCarriera_StampaPagina but calls no body routine and never sets HasMorePages, so the
    ''' preview ends after one page.
    ''' </summary>
    Private Sub StampaPaginaBase_StampaPagina(sender As Object, e As Printing.PrintPageEventArgs)
        Dim RigaRiferimento As Integer
        Dim DatiStampaNotabene(7) As TipoDatiStampa
        Dim PosixIniziale As Integer
        Dim PosiXFIniziale As Integer
        Dim PosiYIniziale As Integer
        Dim PosiYFinale As Integer

        Dim PosiX_1 As Integer
        Dim PosiY_1 As Integer

        Dim H9 As Font

        Dim Id As Integer
        Dim LinY As Integer
        '
        PosixIniziale = FoglioStampa.MargineSinistro
        PosiXFIniziale = FoglioStampa.MargineSinistro + FoglioStampa.BaseAreaStampa
        PosiYIniziale = FoglioStampa.MargineSuperiore
        PosiYFinale = FoglioStampa.MargineInferiore
        With _StampaTabella
            ' Puts DocumentoCampione's page settings back on the document at the start of every
            ' page this handler draws.
            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings
        End With

        '''''''''''''''''''''''''
        '
        '' Carriera
        '
        ''''''''''''''''''''''''
        '


        Dim StampaCarriera((35)) As TipoDatiStampa

        ' The DatiCarriera table must exist in DsCarriera. If it does not, Tables returns Nothing
        ' and reading Columns throws NullReferenceException, which this handler does not catch.
        Dim nc As Integer = DsCarriera.Tables("DatiCarriera").Columns.Count
        Dim nr As Integer = DsCarriera.Tables("DatiCarriera").Rows.Count + 5
        ' VB array bounds are upper bounds, so with 4 columns and 10 rows the array has indexes 0
        ' to 4 and 0 to 15. That is one column and five rows more than the table.
        Dim TabellaCarriera(nc, nr) As TipoDatiStampa

        Dim StampaCarrieraNotabene((7)) As TipoDatiStampa

        Dim RigaRif As Integer = 0

        Dim Etichette(20) As TipoDatiStampa

        ' My.Forms gives the default instance of FrmResoconti. The labels therefore come from that
        ' instance's career grid, starting at row 0, and not from GrigliaDati.
        DatiColonneGriglia(Etichette, My.Forms.FrmResoconti.GrdCarriera, 0, 0, False)


        ' The header array has 36 slots, indexes 0 to 35, which is more than the 22 that
        ' StampaInizioReport fills.
        StampaInizioReport(StampaCarriera, "Dati carrriera", "Forniti", e)

        ' Fills footer slots 1 to 7. An array of 8 is the smallest that StampaNotaBene accepts
        ' without reporting an error.
        StampaNotaBene(StampaCarrieraNotabene)


    End Sub


    ''' <summary>
    ''' The career body sets HasMorePages and moves RigaRif on when the grid goes past the page;
    ''' RigaRif keeps the next row between pages and is back at 0 after the last.
    ''' </summary>
    Private Sub StampaCarriera_StampaPagina(sender As Object, e As Printing.PrintPageEventArgs)

        Dim RigaRiferimento As Integer
        Dim DatiStampaNotabene(7) As TipoDatiStampa
        Dim PosixIniziale As Integer
        Dim PosiXFIniziale As Integer
        Dim PosiYIniziale As Integer
        Dim PosiYFinale As Integer

        Dim PosiX_1 As Integer
        Dim PosiY_1 As Integer

        Dim H9 As Font

        Dim Id As Integer
        Dim LinY As Integer
        Dim Larghezza As Integer
        '
        PosixIniziale = FoglioStampa.MargineSinistro
        PosiXFIniziale = FoglioStampa.MargineSinistro + FoglioStampa.BaseAreaStampa
        PosiYIniziale = FoglioStampa.MargineSuperiore
        PosiYFinale = FoglioStampa.MargineInferiore
        Larghezza = FoglioStampa.LarghezzaPagina
        With _StampaTabella
            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings
        End With

        '''''''''''''''''''''''''
        '
        '' Carriera
        '
        ''''''''''''''''''''''''
        '


        Dim StampaCarriera((35)) As TipoDatiStampa

        Dim nc As Integer = DsCarriera.Tables("DatiCarriera").Columns.Count
        Dim nr As Integer = DsCarriera.Tables("DatiCarriera").Rows.Count + 5
        ' The table gets five rows beyond the career rows. The body routine must stay within nc
        ' columns and nr rows.
        Dim TabellaCarriera(nc, nr) As TipoDatiStampa

        Dim StampaCarrieraNotabene((7)) As TipoDatiStampa

        ' The initializer runs once for each ClsStampa instance, not on every page. After that,
        ' only StampaCorpoCarriera moves the value.
        Static RigaRif As Integer = 0

        Dim Etichette(20) As TipoDatiStampa

        ' RigaRiferimento is never assigned in this handler, so it is always 0 and the labels
        ' always come from row 0, as on the base page.
        DatiColonneGriglia(Etichette, My.Forms.FrmResoconti.GrdCarriera, RigaRiferimento, 0, False)


        StampaInizioReport(StampaCarriera, "Dati carrriera", "Forniti", e)

        ' StampaCorpoCarriera draws on e itself, so the body reaches the page before the header
        ' and footer texts below.
        StampaCorpoCarriera(TabellaCarriera, My.Forms.FrmResoconti.GrdCarriera, RigaRif, e)

        ' The footer is filled after the body has been drawn, and its items are drawn by the last
        ' loop, after the header items.
        StampaNotaBene(StampaCarrieraNotabene)

        'stampa carriera
        For I As Integer = 1 To UBound(StampaCarriera)
            ' Slot 0 is skipped because StampaInizioReport gives it no settings. A slot whose Nome
            ' is Nothing compares equal to an empty string in VB, fails the test below, and is not
            ' drawn.
            Dim DatoStampa As TipoDatiStampa = StampaCarriera(I)
            If DatoStampa.Nome > "" Then
                StampaTestoCor(DatoStampa, e)
            End If
        Next

        'stampa nota bene
        For I As Integer = 1 To UBound(StampaCarrieraNotabene)
            ' Each footer item is drawn in its own Try, so a failing item is reported and the rest
            ' still print.
            Try
                Dim DatoStampa As TipoDatiStampa = StampaCarrieraNotabene(I)
                If DatoStampa.Nome > "" Then
                    StampaTestoCor(DatoStampa, e)
                End If
            Catch ex As Exception
                MostraErrore(ex, "Nota bene", "")
            End Try

        Next
    End Sub

    ''' <summary>
    ''' Single page: HasMorePages is never set, so the pension data must fit on one page.
    ''' </summary>
    Private Sub StampaDatiUtiliPensione_StampaPagina(sender As Object, e As Printing.PrintPageEventArgs)
        Dim DatiStampaInizioPensionario As TipoDatiStampa()
        Dim DatiStampaNotaBene(7) As TipoDatiStampa
        Dim DatiPensionario As TipoDatiStampa()

        ' Passed to the body routine as its slot counter. The drawing loop below uses its final
        ' value as the last slot to draw.
        Dim RigaPensioano As Integer = 0

        ' Room for body items up to index 130. The body routine must stay within that bound, or
        ' the call throws and is caught below.
        ReDim DatiPensionario(130)

        ReDim DatiStampaInizioPensionario(35)

        ' This page uses a fixed title rather than DocumentName. The empty second text leaves the
        ' explanation line blank.
        StampaInizioReport(DatiStampaInizioPensionario, "Dati Utili Pensione", "", e)

        ' A failure while filling the body is reported but does not stop the page. Header and
        ' footer are still drawn.
        Try
            ' Reads TabellaDati and RigaDatiUtiliPensione. If RigaPensioano is still 0 when the
            ' call returns, the body loop below draws nothing.
            StampaCorpoDatiUtiliPensione(DatiPensionario, TabellaDati, RigaDatiUtiliPensione, RigaPensioano)
        Catch ex As System.Data.SyntaxErrorException
            VBGenerali.MostraErrore(ex, ex.StackTrace, "")
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, ex.StackTrace, "")

        End Try


        ' The footer is filled after the body, whether or not the body routine threw.
        StampaNotaBene(DatiStampaNotaBene)

        'stampa carriera
        For I As Integer = 1 To UBound(DatiStampaInizioPensionario)
            Dim DatoStampa As TipoDatiStampa = DatiStampaInizioPensionario(I)
            If DatoStampa.Nome > "" Then
                StampaTestoCor(DatoStampa, e)
            End If
        Next

        'stampa Risultato
        For I As Integer = 1 To RigaPensioano
            ' Only slots 1 to RigaPensioano are visited. Items the body routine placed beyond that
            ' count are not drawn, even though the array holds them.
            Dim DatoStampa As TipoDatiStampa = DatiPensionario(I)
            If DatoStampa.Nome > "" Then
                StampaTestoCor(DatoStampa, e)
            End If
        Next


        'StampaIniziale
        For I As Integer = 1 To UBound(DatiStampaNotaBene)
            Dim DatoStampa As TipoDatiStampa = DatiStampaNotaBene(I)
            If DatoStampa.Nome > "" Then
                StampaTestoCor(DatoStampa, e)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Draws the monthly salary page in a single pass and never sets HasMorePages. An exception
    ''' stops the page at whatever has been drawn so far.
    ''' </summary>
    Private Sub StampaStipendioMese_StampaPagina(sender As Object, e As Printing.PrintPageEventArgs)
        Try
            Dim PosixIniziale As Integer
            Dim PosiXFIniziale As Integer
            Dim PosiYIniziale As Integer
            Dim PosiYFinale As Integer
            '
            PosixIniziale = FoglioStampa.MargineSinistro
            PosiXFIniziale = FoglioStampa.MargineSinistro + FoglioStampa.BaseAreaStampa
            PosiYIniziale = FoglioStampa.MargineSuperiore
            PosiYFinale = FoglioStampa.MargineInferiore
            With _StampaTabella
                .DefaultPageSettings = DocumentoCampione.DefaultPageSettings
            End With

            ' Header array of 36 slots. StampaInizioReport fills slots 1 to 22, and the rest keep
            ' an empty Nome, so the drawing loop skips them.
            Dim DatistampaIniziale(35) As TipoDatiStampa

            Dim Nc As Integer = 12
            Dim Nr As Integer = 30

            Dim StampaCorpoElemento(7) As TipoDatiStampa
            Dim PosizioneDataOdierna(2) As TipoDatiStampa
            Dim LinY As Integer
            Dim PosixCorpoIniziale As Integer
            Dim PosiyCorpoIniziale As Integer

            Dim PosiXCorpoFinale As Integer
            Dim PosiyCorpoFinale As Integer

            ' Starting slot handed to the body routine.
            Dim RigaRisul As Integer = 0

            ' The document name set in StampaTab becomes the header title, so the two change
            ' together.
            Dim TitoloStampa As String = _StampaTabella.DocumentName

            ' The empty second text leaves the explanation slot with no text.
            StampaInizioReport(DatistampaIniziale, TitoloStampa, "", e)

            ' Two rules are set, at 55 and 180 units below PosiYIn. PosizioneDataOdierna(2) gets
            ' no StampaLinea call on this page, unlike the pages that also place a rule just above
            ' PosiYFin.
            StampaLinea(PosizioneDataOdierna(0), FoglioStampa.PosiYIn + CInt(55))  ''3 cm
            StampaLinea(PosizioneDataOdierna(1), FoglioStampa.PosiYIn + CInt(180))

            ' Arial 9 is used here only to measure a row height.
            Dim FontCorpo As Font = New Font("Arial", 9, FontStyle.Regular)
            Dim Stringa As String
            ' In the division on the next line, / returns a Double and assigning it to an Integer
            ' rounds to the nearest value, with halves going to the even one: 94.5 becomes 94 and
            ' 95.5 becomes 96.
            Dim AltezzaCarattere As Integer = FontCorpo.Height
            ''******************
            Dim NumeroRighe As Integer = (PosizioneDataOdierna(2).PosiY - PosizioneDataOdierna(1).PosiY) / AltezzaCarattere

            ' The body's vertical start is 180 below PosiYIn, the same height as the second line
            ' drawn above. Its end is 10 above PosiYFin.
            PosixCorpoIniziale = FoglioStampa.PosiYIn + 180 ''
            PosiXCorpoFinale = FoglioStampa.PosiYFin - CInt(10) ''1 cm

            ' 101 body items, indexes 0 to 100. The For Each below visits every one, so the body
            ' routine may use slot 0 as well.
            Dim CorpoStamapaPagina((100)) As StrTipoDatiStampa

            ' The body routine is not given e, so it can only fill items between the two vertical
            ' limits. All drawing of the body happens in the loop further down.
            StampaCorpoStipendioMensile_StampaPagina(CorpoStamapaPagina, TabellaDati, RigaRisul, PosixCorpoIniziale, PosiXCorpoFinale)

            ' Fills the seven footer slots, which are drawn last.
            StampaNotaBene(StampaCorpoElemento)

            'StampaIniziale
            For Each DatiStampa In DatistampaIniziale
                ' For Each also visits slot 0. StampaInizioReport never names that slot, so this
                ' test skips it.
                If DatiStampa.Nome > "" Then
                    StampaTestoCor(DatiStampa, e)
                End If
            Next

            '
            For Linea = 0 To 2
                ' All three items are drawn without the Nome test, including index 2, which
                ' received no StampaLinea call on this page.
                StampaTestoCor(PosizioneDataOdierna(Linea), e)
            Next
            ' A body item that throws is skipped silently and the next one is tried. Items with an
            ' empty TipoDati were never filled and are not drawn.
            For Each Datistampacorpo In CorpoStamapaPagina
                Try
                    If Datistampacorpo.TipoDati <> "" Then
                        ' Each StrTipoDatiStampa draws itself through its own StampaTestoCor
                        ' method, while the TipoDatiStampa items go through the method of this
                        ' class.
                        Datistampacorpo.StampaTestoCor(e)
                    End If
                Catch ex As Exception

                End Try

            Next


            ''''''''''''
            'Stampa Nota bene
            For Each DatiStampa In StampaCorpoElemento
                If DatiStampa.Nome > "" Then
                    StampaTestoCor(DatiStampa, e)
                End If
            Next
        Catch ex As Exception
            ' Exit Sub leaves HasMorePages False, so the preview ends with the part of the page
            ' drawn before the error.
            MostraErrore(ex, "Stampa Stipendio Mese", "")
            Exit Sub
        End Try
    End Sub


    ''' <summary>
    ''' Follows the same steps as the monthly salary page. The only differences are the body
    ''' routine, which also receives TabellaDati_2, and the title held in DocumentName.
    ''' </summary>
    Private Sub StampaTFS_StampaPagina(sender As Object, e As Printing.PrintPageEventArgs)
        Try
            Dim PosixIniziale As Integer
            Dim PosiXFIniziale As Integer
            Dim PosiYIniziale As Integer
            Dim PosiYFinale As Integer
            '
            PosixIniziale = FoglioStampa.MargineSinistro
            PosiXFIniziale = FoglioStampa.MargineSinistro + FoglioStampa.BaseAreaStampa
            PosiYIniziale = FoglioStampa.MargineSuperiore
            PosiYFinale = FoglioStampa.MargineInferiore
            With _StampaTabella
                .DefaultPageSettings = DocumentoCampione.DefaultPageSettings
            End With

            Dim DatistampaIniziale(35) As TipoDatiStampa

            Dim Nc As Integer = 12
            Dim Nr As Integer = 30

            Dim StampaCorpoElemento(7) As TipoDatiStampa
            Dim PosizioneDataOdierna(2) As TipoDatiStampa
            Dim LinY As Integer
            Dim PosixCorpoIniziale As Integer
            Dim PosiyCorpoIniziale As Integer

            Dim PosiXCorpoFinale As Integer
            Dim PosiyCorpoFinale As Integer

            Dim RigaRisul As Integer = 0

            ' StampTab set DocumentName to the end-of-service allowance title, so that text heads
            ' this page.
            Dim TitoloStampa As String = _StampaTabella.DocumentName

            StampaInizioReport(DatistampaIniziale, TitoloStampa, "", e)

            StampaLinea(PosizioneDataOdierna(0), FoglioStampa.PosiYIn + CInt(55))  ''3 cm
            StampaLinea(PosizioneDataOdierna(1), FoglioStampa.PosiYIn + CInt(180))

            Dim FontCorpo As Font = New Font("Arial", 9, FontStyle.Regular)
            Dim Stringa As String
            Dim AltezzaCarattere As Integer = FontCorpo.Height
            ''******************
            Dim NumeroRighe As Integer = (PosizioneDataOdierna(2).PosiY - PosizioneDataOdierna(1).PosiY) / AltezzaCarattere

            PosixCorpoIniziale = FoglioStampa.PosiYIn + 180 ''
            PosiXCorpoFinale = FoglioStampa.PosiYFin - CInt(10) ''1 cm

            ' Same 101-item body buffer as the monthly page. Unfilled items keep an empty TipoDati
            ' and are skipped when drawing.
            Dim CorpoStamapaPagina((100)) As StrTipoDatiStampa

            ' Same layout as the monthly salary page. The TFS body also reads TabellaDati_2, which
            ' must be filled before Nometabella is set.
            StampaCorpoTFS_StampaPagina(CorpoStamapaPagina, TabellaDati, RigaRisul, PosixCorpoIniziale, PosiXCorpoFinale, TabellaDati_2)

            StampaNotaBene(StampaCorpoElemento)

            'StampaIniziale
            For Each DatiStampa In DatistampaIniziale
                If DatiStampa.Nome > "" Then
                    StampaTestoCor(DatiStampa, e)
                End If
            Next

            '
            For Linea = 0 To 2
                StampaTestoCor(PosizioneDataOdierna(Linea), e)
            Next
            For Each Datistampacorpo In CorpoStamapaPagina
                Try
                    If Datistampacorpo.TipoDati <> "" Then
                        Datistampacorpo.StampaTestoCor(e)
                    End If
                Catch ex As Exception

                End Try

            Next


            ''''''''''''
            'Stampa Nota bene
            For Each DatiStampa In StampaCorpoElemento
                If DatiStampa.Nome > "" Then
                    StampaTestoCor(DatiStampa, e)
                End If
            Next
        Catch ex As Exception
            ' The error is shown and the page ends. No further page is requested.
            MostraErrore(ex, "Stampa Stipendio Mese", "")
            Exit Sub
        End Try
    End Sub


    ''' <summary>
    ''' Builds a one-page layout with a fixed title and three rules, then draws the items of a 12 by
    ''' 20 grid, starting from index 1 in both directions.
    ''' </summary>
    Private Sub StampaDatiUtiliPreruolo_StampaPagina(sender As Object, e As Printing.PrintPageEventArgs)
        Try
            Dim PosixIniziale As Integer
            Dim PosiXFIniziale As Integer
            Dim PosiYIniziale As Integer
            Dim PosiYFinale As Integer
            '
            PosixIniziale = FoglioStampa.MargineSinistro
            PosiXFIniziale = FoglioStampa.MargineSinistro + FoglioStampa.BaseAreaStampa
            PosiYIniziale = FoglioStampa.MargineSuperiore
            PosiYFinale = FoglioStampa.MargineInferiore
            With _StampaTabella
                .DefaultPageSettings = DocumentoCampione.DefaultPageSettings
            End With

            Dim DatistampaIniziale(35) As TipoDatiStampa
            Dim Nc As Integer = 12
            Dim Nr As Integer = 20


            Dim StampaCorpoElemento(7) As TipoDatiStampa

            ' Bounds are inclusive, so Dati has indexes 0 to 12 and 0 to 20. The drawing loop uses
            ' 1 to Nc and 1 to Nr and never reads row or column 0.
            Dim Dati(Nc, Nr) As TipoDatiStampa
            Dim LinY As Integer


            Dim PosizioneDataOdierna(2) As TipoDatiStampa
            StampaInizioReport(DatistampaIniziale, "DOCENTI RELIGIONE  -  Dati Utili Preruolo ", "", e)
            StampaLinea(PosizioneDataOdierna(0), FoglioStampa.PosiYIn + CInt(55))  ''3 cm
            StampaLinea(PosizioneDataOdierna(1), FoglioStampa.PosiYIn + CInt(180))
            ' The third rule, 10 units above PosiYFin, closes the body area that NumeroRighe
            ' measures.
            StampaLinea(PosizioneDataOdierna(2), FoglioStampa.PosiYFin - CInt(10))

            Dim FontCorpo As Font = New Font("Arial", 9, FontStyle.Regular)
            Dim Stringa As String
            ' If the rules sit at the y values given to StampaLinea, then PosiYIn = 100, PosiYFin
            ' = 1000 and a 15-unit font give (990 - 280) / 15 = 47.33, which NumeroRighe stores as
            ' 47.
            Dim AltezzaCarattere As Integer = FontCorpo.Height
            ''******************
            Dim NumeroRighe As Integer = (PosizioneDataOdierna(2).PosiY - PosizioneDataOdierna(1).PosiY) / AltezzaCarattere

            Dim PosixCorpoIniziale As Integer = FoglioStampa.PosiYIn + CInt(180) ''2 cm
            Dim PosiYCorpoFinale As Integer = FoglioStampa.PosiYFin - CInt(10) ''1 cm

            ' The loop bound 35 matches the (35) bound of DatistampaIniziale; a smaller array
            ' would throw.
            For I = 1 To 35
                'faccio stampare tutti i titoli della fase iniziale
                Dim DatoStampa As TipoDatiStampa = DatistampaIniziale(I)
                If DatoStampa.Nome > "" Then
                    StampaTestoCor(DatoStampa, e)
                End If
            Next


            'tastospeciale

            For I = 0 To 2
                StampaTestoCor(PosizioneDataOdierna(I), e)
            Next

            ' Rows are the outer loop, so items are drawn row by row, from left to right within
            ' each row.
            For Riga = 1 To Nr
                For Colonna = 1 To Nc
                    Dim Dati1 As TipoDatiStampa = Dati(Colonna, Riga)
                    If Dati1.Nome > "" Then
                        StampaTestoCor(Dati1, e)
                    End If

                Next

            Next
            LinY = 0

            ''''''''''''''''
            'Stampa Nota bene
            For I = 1 To 7
                Dim DatoStampa As TipoDatiStampa = StampaCorpoElemento(I)
                If DatoStampa.Nome > "" Then
                    StampaTestoCor(DatoStampa, e)
                End If
            Next

        Catch ex As Exception
            ' Any error ends the page with what has been drawn so far.
            MostraErrore(ex, "Stampa Tabella", "")

            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Prints the salary summary grid 25 rows at a time in landscape. Header, rules and footer are
    ''' repeated on every page, and the pages are numbered at the bottom right.
    ''' </summary>
    Private Sub StampaRiepilogoImportiStipendi_StampaPagina(sender As Object, e As Printing.PrintPageEventArgs)
        '
        Try
            ' Static locals keep their values between PrintPage calls, which is how the page
            ' number and the first grid row carry over from one page to the next. They go back to
            ' 1 and 0 only on the last page, so a later run (another preview or a print) starts
            ' again from the top.
            Static NumPagina As Integer = 1
            Static IndiceRiga As Integer = 0


            Dim PosixIniziale As Integer
            Dim PosiXFIniziale As Integer
            Dim PosiYIniziale As Integer
            Dim PosiYFinale As Integer
            '
            PosixIniziale = FoglioStampa.MargineSinistro
            PosiXFIniziale = FoglioStampa.MargineSinistro + FoglioStampa.BaseAreaStampa
            PosiYIniziale = FoglioStampa.MargineSuperiore
            PosiYFinale = FoglioStampa.MargineInferiore

            Dim DatistampaIniziale(35) As TipoDatiStampa
            Dim NOtabene(7) As TipoDatiStampa


            ' Column count of GrigliaDati. The first dimension of Dati runs from 0 to Nc, one more
            ' than the grid has columns.
            Dim Nc As Integer = GrigliaDati.ColumnCount
            Dim Nr As Integer = GrigliaDati.RowCount + 10 + 5

            ' Grid rows per page. Dati keeps 15 rows beyond these for the body routine.
            Dim NrDaStampare As Integer = 25

            ' Dati always has 41 row slots, 0 to NrDaStampare + 15, whatever the grid size. The
            ' body routine picks the rows of the current page from IndiceRiga and NrDaStampare.
            Dim Dati(Nc, NrDaStampare + 15) As TipoDatiStampa
            Dim LinY As Integer


            Dim PosizioneDataOdierna(2) As TipoDatiStampa

            ' Only two rules are set on this page, and only those two are drawn further down.
            StampaLinea(PosizioneDataOdierna(0), FoglioStampa.PosiYIn + CInt(55))  ''3 cm
            StampaLinea(PosizioneDataOdierna(1), FoglioStampa.PosiYIn + CInt(180))

            Dim FontCorpo As Font = New Font("Arial", 9, FontStyle.Regular)
            Dim Stringa As String
            Dim AltezzaCarattere As Integer = FontCorpo.Height


            ''******************
            Dim NumeroRighe As Integer = 0
            Dim NumeroRigheArea As Integer = (PosizioneDataOdierna(2).PosiY - PosizioneDataOdierna(1).PosiY) / AltezzaCarattere

            ' Starts at 0 and is handed to the body routine together with the page's starting row.
            Dim NumeroTotRighe As Integer = NumeroRighe

            ' The title is a fixed text. DocumentName is not used on this page.
            StampaInizioReport(DatistampaIniziale, " Riepilogo Importi Stipendi ", "", e)

            'stampainizio

            StampaCorpoRiepilogoImportiStipendi_StampaPagina(Dati, GrigliaDati, NrDaStampare, IndiceRiga, e, NumeroTotRighe)

            ' The footer slots are filled after the body has drawn the grid rows on e.
            StampaNotaBene(NOtabene)

            Dim RigaCorrente As Integer = IndiceRiga

            ''''''''''''
            'StampaIniziale
            For I = 1 To 35
                'faccio stampare tutti i titoli della fase iniziale
                Dim DatoStampa As TipoDatiStampa = DatistampaIniziale(I)
                ' This loop has no Nome test, unlike the other pages. Every slot from 1 to 35 goes
                ' to StampaTestoCor, including slots 23 to 35, which StampaInizioReport only gave
                ' default settings.
                StampaTestoCor(DatoStampa, e)
            Next

            'tastospeciale
            For I = 0 To 1
                ' Indexes 0 and 1 match the two StampaLinea calls above. Index 2 is left out.
                StampaTestoCor(PosizioneDataOdierna(I), e)
            Next

            'Stampa Nota bene
            For I = 1 To 7
                Dim DatoStampa As TipoDatiStampa = NOtabene(I)
                If DatoStampa.Nome > "" Then
                    StampaTestoCor(DatoStampa, e)
                End If

            Next
            ' The page number sits just under the bottom of the print area, near the right edge of
            ' the landscape page.
            Dim PosiYFin As Single = FoglioStampa.PosiYFin + TrasformainCentPollici(4)
            Dim PosiXFin As Integer = FoglioStampa.PosiXIn + TrasformainCentPollici(260)


            ' NumPagina is the Static counter, so the first page shows 1 and each later page shows
            ' one more.
            e.Graphics.DrawString("Pagina n." & NumPagina, FontCorpo, Brushes.Black, PosiXFin, PosiYFin)
            ' Disposed only after its last use. This line must stay after the DrawString that uses
            ' the font.
            FontCorpo.Dispose()

            ' With 60 grid rows, page 1 starts at row 0 (0 + 25 < 60, go on) and page 2 at row 26
            ' (26 + 25 < 60). Page 3 starts at row 52 (52 + 25 >= 60, last page). The step is
            ' NrDaStampare + 1, so changing the rows per page moves the starting row of every
            ' later page. An empty grid gives one page.
            If IndiceRiga + NrDaStampare >= GrigliaDati.RowCount Then
                e.HasMorePages = False
                NumPagina = 1
                IndiceRiga = 0
            Else
                ' While HasMorePages is True, the printing framework calls this handler again for
                ' the next page.
                e.HasMorePages = True
                NumPagina = NumPagina + 1
                IndiceRiga = IndiceRiga + (NrDaStampare + 1)
            End If

        Catch ex As Exception
            ' An exception leaves NumPagina and IndiceRiga as they were and HasMorePages False.
            ' The next preview or print then starts from the row already reached, not from row 0.
            MostraErrore(ex, "Stampa Tabella", "")

            Exit Sub
        End Try


    End Sub

    ''' <summary>
    ''' Single-page average salary report. The header and footer go through the item arrays, while
    ''' the body routine draws straight onto e.
    ''' </summary>
    Private Sub StampaStipendioMedio_StampaPagina(sender As Object, e As Printing.PrintPageEventArgs)
        '
        Try

            Dim DatistampaIniziale(35) As TipoDatiStampa

            Dim Nc As Integer = GrigliaDati.ColumnCount

            Dim Nr As Integer = GrigliaDati.RowCount + 10 + 5

            Dim Dati(,) As ClsTipoDatiStampa
            Dim LinY As Integer

            Dim CorpoStamapaPagina As List(Of ClsTipoDatiStampa) = New List(Of ClsTipoDatiStampa)



            ReDim Dati(Nc, Nr)

            Dim NOtabene(7) As TipoDatiStampa
            Dim PosizioneDataOdierna(2) As TipoDatiStampa
            ' Starting y handed to the body routine as 0.
            Dim posiy As Integer = 0
            '' stampa intestazione 
            StampaInizioReport(DatistampaIniziale, " Calcolo Stipendio medio ", "", e)
            StampaLinea(PosizioneDataOdierna(0), FoglioStampa.PosiYIn + CInt(55))  ''3 cm
            StampaLinea(PosizioneDataOdierna(1), FoglioStampa.PosiYIn + CInt(180))
            StampaLinea(PosizioneDataOdierna(2), FoglioStampa.PosiYFin - CInt(10))


            ''''''''''''''''
            'Stampa Nota bene
            StampaNotaBene(NOtabene)

            'StampaIniziale
            For I = 1 To 35
                'faccio stampare tutti i titoli della fase iniziale
                Dim DatoStampa As TipoDatiStampa = DatistampaIniziale(I)
                If DatoStampa.Nome > "" Then
                    StampaTestoCor(DatoStampa, e)

                End If
            Next


            'stampa corpo
            StampaCorpoStipendioMedio_StampaPagina(GrigliaDati, posiy, e)

            'stampa nota bene
            For I = 1 To UBound(NOtabene)
                ' The footer items are drawn after the body routine has painted on e, so where the
                ' two overlap the footer is drawn over the body.
                Dim DatoStampa As TipoDatiStampa = NOtabene(I)
                If DatoStampa.Nome > "" Then
                    StampaTestoCor(DatoStampa, e)

                End If
            Next


        Catch ex As Exception
            MostraErrore(ex, "Stampa Tabella", "")

            Exit Sub
        End Try


    End Sub

    ''' <summary>
    ''' Manager pay page, one landscape page with no HasMorePages. The body routine draws
    ''' GrigliaDati straight onto e.
    ''' </summary>
    Private Sub StampaEmolumentiDirigente_StampaPagina(sender As Object, e As Printing.PrintPageEventArgs)
        '
        Try
            Dim DatistampaIniziale(35) As TipoDatiStampa

            Dim Nc As Integer = TabellaDati.Columns.Count

            Dim Nr As Integer = TabellaDati.Rows.Count

            ' Dati takes its size from TabellaDati, but the body routine reads GrigliaDati, so
            ' both must be set before Nometabella is assigned.
            Dim Dati(Nc, Nr) As TipoDatiStampa
            Dim NOtabene(7) As TipoDatiStampa
            Dim LinY As Integer

            Dim PosizioneDataOdierna(2) As TipoDatiStampa
            '' stampa intestazione 
            StampaInizioReport(DatistampaIniziale, " Emolumenti Dirigent ", "", e)
            StampaLinea(PosizioneDataOdierna(0), FoglioStampa.PosiYIn + CInt(55))  ''3 cm
            StampaLinea(PosizioneDataOdierna(1), FoglioStampa.PosiYIn + CInt(180))
            StampaLinea(PosizioneDataOdierna(2), FoglioStampa.PosiYFin - CInt(10))


            ''''''''''''''''
            'Stampa Nota bene
            StampaNotaBene(NOtabene)

            '' stampa tabella

            Dim PosixCorpoIniziale As Integer
            Dim PosiyCorpoIniziale As Integer

            Dim PosiXCorpoFinale As Integer
            Dim PosiyCorpoFinale As Integer
            ''****************

            'StampaIniziale
            For I = 1 To 35
                'faccio stampare tutti i titoli della fase iniziale
                Dim DatoStampa As TipoDatiStampa = DatistampaIniziale(I)
                If DatoStampa.Nome > "" Then
                    StampaTestoCor(DatoStampa, e)
                End If
            Next

            ''''''''''''''''
            PosixCorpoIniziale = FoglioStampa.PosiYIn + CInt(180) ''2 cm
            PosiyCorpoFinale = FoglioStampa.PosiYFin - CInt(10) ''1 cm

            'stampa corpo
            StampaCorpo_EmolumentiDirigente(Dati, GrigliaDati, LinY, e)

            ''''''' 
            'stampa nota bene
            ''''''''''''
            For I = 1 To UBound(NOtabene)
                Dim DatoStampa As TipoDatiStampa = NOtabene(I)
                If DatoStampa.Nome > "" Then
                    StampaTestoCor(DatoStampa, e)
                End If

            Next


        Catch ex As Exception
            MostraErrore(ex, "Stampa Tabella", "")

            Exit Sub
        End Try


    End Sub

    ''' <summary>
    ''' Contribution amount page, laid out like the average salary page. LinY = 0 is the starting y
    ''' handed to the body routine.
    ''' </summary>
    Private Sub StampaMontanteContributivo_StampaPagina(sender As Object, e As Printing.PrintPageEventArgs)
        '
        Try
            Dim DatistampaIniziale(35) As TipoDatiStampa

            Dim Nc As Integer = GrigliaDati.ColumnCount

            Dim Nr As Integer = GrigliaDati.RowCount + 10 + 5

            Dim Dati(,) As ClsTipoDatiStampa

            ReDim Dati(Nc, Nr)

            Dim NOtabene(7) As TipoDatiStampa
            Dim PosizioneDataOdierna(2) As TipoDatiStampa
            ' Starting y for the body routine. It is declared with an explicit 0 here, while the
            ' other pages rely on the Integer default.
            Dim LinY As Integer = 0
            '' stampa intestazione 
            StampaInizioReport(DatistampaIniziale, " Calcolo Montante contributivo ", "", e)
            StampaLinea(PosizioneDataOdierna(0), FoglioStampa.PosiYIn + CInt(55))  ''3 cm
            StampaLinea(PosizioneDataOdierna(1), FoglioStampa.PosiYIn + CInt(180))
            StampaLinea(PosizioneDataOdierna(2), FoglioStampa.PosiYFin - CInt(10))

            ''''''''''''''''
            'Stampa Nota bene
            StampaNotaBene(NOtabene)

            'StampaIniziale
            For I = 1 To 35


                'faccio stampare tutti i titoli della fase iniziale
                Dim DatoStampa As TipoDatiStampa = DatistampaIniziale(I)
                If DatoStampa.Nome > "" Then
                    StampaTestoCor(DatoStampa, e)
                End If
            Next

            'stampa corpo
            StampaCorpoMontanteContributivo_StampaPagina(GrigliaDati, LinY, e)

            'stampa nota bene
            For I = 1 To 7
                Dim DatoStampa As TipoDatiStampa = NOtabene(I)
                If DatoStampa.Nome > "" Then
                    StampaTestoCor(DatoStampa, e)

                End If
            Next


        Catch ex As Exception
            ' The stack trace is folded into the caption here, unlike on the other pages.
            MostraErrore(ex, "Stampa Tabella " & ex.StackTrace, "")

            Exit Sub
        End Try


    End Sub

    ''''''''''''''''''''''''
    Private Function StampaInizioReport(DatiStampaInizioReport() As TipoDatiStampa, Testo01 As String, Testo02 As String, ByRef e As System.Drawing.Printing.PrintPageEventArgs) As Boolean

        ' StampaInizioReport fills the header item array for StampaTestoCor and draws only the
        ' frame directly onto e. There is no Try, so it returns True whenever it returns. Any
        ' exception, such as a header array with fewer than 23 slots, goes to the caller's Catch.
        Dim Allineamento As StringAlignment
        Dim Allineamento9 As StringAlignment


        Allineamento = StringAlignment.Center
        Allineamento9 = StringAlignment.Near

        Dim PosiYCor As Integer
        Dim LinY As Integer

        Dim Larghezza As Integer
        Dim Altezz As Integer
        Dim PosiInizio As Integer
        Dim PosiFInale As Integer
        Dim LimiteSopra As Integer
        Dim LimiteSotto As Integer
        Dim RigaFoglioI As Integer
        Dim RigafoglioF As Integer

        '
        Dim IF1 As Integer = 6
        Dim IF2 As Integer = 18

        ' Nr is 12, so RigaFoglio has indexes 0 to 12. Index 0 is never set.
        Dim Nr As Integer = IF2 - IF1
        Dim RigaFoglio(Nr) As Integer

        ' Header row positions go in steps of Altezza9, offset by half a row. With Altezza9 = 20:
        ' RigaFoglio(1) = 6*20 + 10 = 130, RigaFoglio(3) = 170, RigaFoglio(7) = 250. Valid indexes
        ' are 1 to 12.
        For I = 1 To Nr
            ' Altezza9 * 0.5 makes the sum a Single, which is rounded to an Integer on assignment.
            ' With Altezza9 = 15, RigaFoglio(1) = 90 + 7.5 = 97.5, stored as 98 because halves
            ' round to the even value.
            RigaFoglio(I) = ((IF1 + I - 1) * Altezza9) + (Altezza9 * 0.5)
        Next


        Larghezza = FoglioStampa.BaseAreaStampa
        Altezz = FoglioStampa.AltezzaAreaStampa

        PosiInizio = FoglioStampa.PosiXIn
        PosiFInale = FoglioStampa.PosiXFIn
        LimiteSopra = FoglioStampa.MargineSuperiore
        LimiteSotto = FoglioStampa.LimiteStampaInferiore

        Dim PosiInizioFoglio As New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        '
        RigaFoglioI = 6
        RigafoglioF = 16
        Dim NRTabulatori As Integer
        Dim Altezza1 As Single
        Dim Altezza2 As Single


        Dim Tabulatori() As TipoTabulatore
        Dim Nri As Integer
        Dim Nmill As Integer

        Dim Separazione As Integer

        ' Tab stops fall every 10 units across the print width: a width of 190 gives 19 stops at
        ' 0, 10 … 180. Below a width of 10 the count is 0, and the two divisions give infinity or
        ' NaN rather than an error.
        NRTabulatori = Larghezza \ 10
        Altezza1 = Larghezza / NRTabulatori
        Altezza2 = Altezz / NRTabulatori
        ReDim Tabulatori(NRTabulatori)
        Separazione = 10
        For Nri = 0 To NRTabulatori - 1
            Tabulatori(Nri).mill = Nri * Separazione
        Next

        Dim C1 As Integer
        Dim C2 As Integer
        Dim C3 As Integer
        Dim C4 As Integer
        Dim C5 As Integer
        Dim C6 As Integer
        Dim c7 As Integer
        Dim c8 As Integer
        Dim C9 As Integer
        Dim C10 As Integer
        Dim c11 As Integer

        C1 = PosiInizio
        ' Column anchors measured from the left of the print area through TrasformainCentPollici:
        ' 0, 2, 20, 70, 100, 110, 120, 150 and 170 units for C1 to C9. The labels and values below
        ' are placed relative to C2, C3, C7 and C9.
        C2 = PosiInizio + TrasformainCentPollici(2)
        C3 = PosiInizio + TrasformainCentPollici(20)
        C4 = PosiInizio + TrasformainCentPollici(70)
        C5 = PosiInizio + TrasformainCentPollici(100)
        C6 = PosiInizio + TrasformainCentPollici(110)
        ' VB names ignore case, so C7 and C8 here are the same variables declared as c7 and c8.
        C7 = PosiInizio + TrasformainCentPollici(120)

        C8 = PosiInizio + TrasformainCentPollici(150)
        C9 = PosiInizio + TrasformainCentPollici(170)
        Dim PosiFoglioAbile As New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn + (Altezza9 * 4))
        Dim HAbile As Integer = Altezza9 * 8
        Dim FoglioAbile As Size = New Size(Larghezza, HAbile)
        ' The frame is the full print width and 8 header rows high. With Altezza9 = 20, it starts
        ' 80 units below PosiYIn and is 160 units high.
        Dim RettangoloAbile As Rectangle = New Rectangle(PosiFoglioAbile, FoglioAbile)
        ' The frame is drawn straight onto the page here, before any of the slots. It starts 4
        ' header rows below PosiYIn and is 8 rows high.
        e.Graphics.DrawRectangle(PennaCor, RettangoloAbile)

        ' These defaults go on every slot before the per-item blocks below, which override only
        ' some fields. Moving this loop after them would wipe their settings. Slot 0 is left
        ' untouched.
        For I = 1 To DatiStampaInizioReport.Count - 1
            With DatiStampaInizioReport(I)
                .Font = Font9
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black

                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 1
                ' Default width of 20 units. Items below that set no width of their own keep this
                ' value.
                .Larghezza = TrasformainCentPollici(20)
                .LarghezzaF = TrasformainCentPollici(20)
                .AllineamentoF = StringAlignment.Near
                .AllineamentoCor = StringAlignment.Near

            End With
        Next

        Dim PosiYCor1 As Integer

        ' The title and the explanation share this y, two header rows below PosiYIn. The title is
        ' right-aligned and the explanation centred across the same full width, so short texts fit
        ' side by side on one line.
        PosiYCor1 = PosiInizioFoglio.Y + (Altezza9 * 2)
        '
        Dim ii As Integer = 0
        '

        'Testo1
        ii = 1
        ' Slots 1 to 22 are filled in order through ii. The callers pass arrays of 36 slots; an
        ' array with fewer than 23 throws IndexOutOfRangeException in one of these blocks.
        With DatiStampaInizioReport(ii)
            .Nome = "Comunicazione"
            .Testo = Testo01
            .Font = Font14BI
            .PosiX = C1
            .PosiY = PosiYCor1
            ' The box is 10 percent taller than the height of the 14-point bold italic font.
            .Altezza = Font14BI.Height * 1.1
            .AltezzaF = Font14BI.Height * 1.1
            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .DisegnaRettangolo = True
            .ColoraRettangolo = True
            .ColoreRettangolo = Brushes.Bisque
            .Coloretesto = Brushes.Black
            .AllineamentoF = StringAlignment.Far
            ''Alzarighe
            .RapportoAltezzaRiga = 2

        End With
        ii = ii + 1
        With DatiStampaInizioReport(ii)

            .Nome = "EtiSpiegazione"
            .Testo = Testo02

            .PosiX = C1
            .PosiY = PosiYCor1

            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa

            .Font = Font9I
            .AllineamentoF = StringAlignment.Center
            .DisegnaRettangolo = False

        End With

        ii = ii + 1

        Dim RigaFoglioInizio1 As Integer

        ' Rows 1, 3, 5 and 7 of RigaFoglio are used. With Altezza9 = 20 they sit at y 130, 170,
        ' 210 and 250. These are absolute values, not offsets from PosiYIn as the frame is.
        RigaFoglioInizio1 = 1


        With DatiStampaInizioReport(ii)

            .Nome = "EtiDataRichiesta"
            .Testo = "Data Richiesta"

            .PosiX = C2
            .PosiY = RigaFoglio(RigaFoglioInizio1)

            .DisegnaRettangolo = False

            .LarghezzaF = TrasformainCentPollici(25)

            .Larghezza = TrasformainCentPollici(25)

        End With


        ii = ii + 1
        With DatiStampaInizioReport(ii)
            .Nome = "DataRichiesta"

            ' The request date is the date of printing, so every reprint shows the current day.
            .Testo = Date.Now.ToShortDateString
            .PosiX = C3 + TrasformainCentPollici(5)
            .PosiY = RigaFoglio(RigaFoglioInizio1)
            .DisegnaRettangolo = True
            .AllineamentoF = StringAlignment.Center

        End With

        ii = ii + 1

        With DatiStampaInizioReport(ii)
            .Nome = "EtiCognomeNome"
            .Testo = "Nome"
            .PosiX = C2
            '
            .PosiY = RigaFoglio(RigaFoglioInizio1 + 2)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Near

        End With

        ii = ii + 1
        With DatiStampaInizioReport(ii)
            ' Each label is right-aligned and ends one unit before its value. Here the label
            ' starts 12 before C7 and is 11 wide. The other labels keep the same one-unit gap
            ' (offset 28 with width 27, offset 21 with the default width 20).
            .Nome = "EtiSesso"
            .Testo = "Sesso"
            .PosiX = C7 - TrasformainCentPollici(12)
            .PosiY = RigaFoglio(RigaFoglioInizio1 + 2)
            .DisegnaRettangolo = False

            .LarghezzaF = TrasformainCentPollici(11)
            .Larghezza = TrasformainCentPollici(11)

            .AllineamentoF = StringAlignment.Far
        End With

        ii = ii + 1
        With DatiStampaInizioReport(ii)
            .Nome = "EtiNatoil"
            .Testo = "Nato il"
            .PosiX = C9 - TrasformainCentPollici(21)
            .PosiY = RigaFoglio(RigaFoglioInizio1 + 2)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Far

        End With

        ii = ii + 1
        With DatiStampaInizioReport(ii)
            .Nome = "CognomeNome"
            ' Two spaces separate surname and name. The 86-unit box runs from C3, at 20, to 106,
            ' just before the Sesso label, which starts at C7 - 12 = 108.
            .Testo = DatiAnagrafe.Cognome & "  " & DatiAnagrafe.Nome
            .PosiX = C3
            .PosiY = RigaFoglio(RigaFoglioInizio1 + 2)
            .DisegnaRettangolo = True

            .LarghezzaF = TrasformainCentPollici(86)
            .Larghezza = TrasformainCentPollici(86)
        End With


        ii = ii + 1
        With DatiStampaInizioReport(ii)
            .Nome = "Sesso"
            .Testo = DatiAnagrafe.Sesso
            .PosiX = C7
            .PosiY = RigaFoglio(RigaFoglioInizio1 + 2)

            .LarghezzaF = TrasformainCentPollici(11)
            .Larghezza = TrasformainCentPollici(11)
            .AllineamentoF = StringAlignment.Center

        End With

        ii = ii + 1
        With DatiStampaInizioReport(ii)
            .Nome = "NatoIl"
            .Testo = DatiAnagrafe.DataNascita
            .PosiX = C9
            .PosiY = RigaFoglio(RigaFoglioInizio1 + 2)
            .AllineamentoF = StringAlignment.Center

        End With

        ii = ii + 1
        '

        With DatiStampaInizioReport(ii)
            .Nome = "EtiQualifica"

            .Testo = "Qualifica"
            .PosiX = C2
            .PosiY = RigaFoglio(RigaFoglioInizio1 + 4)

            .LarghezzaF = TrasformainCentPollici(15)
            .Larghezza = TrasformainCentPollici(15)

            .DisegnaRettangolo = False
        End With

        ii = ii + 1
        With DatiStampaInizioReport(ii)
            .Nome = "Qualifica"
            ' Name of the role at hiring, taken from DatiAnagrafe. The header variant without
            ' pension rows looks the role up by code instead.
            .Testo = DatiAnagrafe.NomeMansioneImmissione
            .PosiX = C3
            .PosiY = RigaFoglio(RigaFoglioInizio1 + 4)

            .LarghezzaF = TrasformainCentPollici(73)
            .Larghezza = TrasformainCentPollici(73)

            .DisegnaRettangolo = True
        End With
        ii = ii + 1
        With DatiStampaInizioReport(ii)
            '
            .Nome = "EtiImmGiuridica"

            .Testo = "Imm Giuridica"
            .PosiX = C7 - TrasformainCentPollici(28)
            .PosiY = RigaFoglio(RigaFoglioInizio1 + 4)

            .LarghezzaF = TrasformainCentPollici(27)
            .Larghezza = TrasformainCentPollici(27)
            .AllineamentoF = StringAlignment.Far
            .DisegnaRettangolo = False
        End With
        ii = ii + 1

        With DatiStampaInizioReport(ii)

            .Nome = "ImmGiuridica"
            .Testo = DatiAnagrafe.DataImmissioneGiuridica
            .PosiX = C7
            .PosiY = RigaFoglio(RigaFoglioInizio1 + 4)

            .AllineamentoF = StringAlignment.Center

        End With

        ii = ii + 1
        With DatiStampaInizioReport(ii)

            .Nome = "EtiImmEconomica"
            .Testo = "Imm. Economica"
            .PosiX = C9 - TrasformainCentPollici(28)
            .PosiY = RigaFoglio(RigaFoglioInizio1 + 4)

            .LarghezzaF = TrasformainCentPollici(27)
            .Larghezza = TrasformainCentPollici(27)

            .AllineamentoF = StringAlignment.Far
            .DisegnaRettangolo = False
        End With

        ii = ii + 1
        With DatiStampaInizioReport(ii)
            .Nome = "ImmEconomica"
            .Testo = DatiAnagrafe.DataImmissioneEconomica
            .PosiX = C9
            .PosiY = RigaFoglio(RigaFoglioInizio1 + 4)

            .AllineamentoF = StringAlignment.Center

        End With

        ii = ii + 1

        '
        '''''''''''''''''''''''''''''''''''''' riga 7 inizio ''''''''''''''''''''''''''''''''''''''''
        With DatiStampaInizioReport(ii)

            .Nome = "EtiTipoPensione"

            .Testo = "Pensione"
            .PosiX = C2
            ' RigaFoglio(7) is the last header row. It holds the pension type and the two
            ' retirement dates.
            .PosiY = RigaFoglio(RigaFoglioInizio1 + 6)

            .LarghezzaF = TrasformainCentPollici(15)
            .Larghezza = TrasformainCentPollici(15)

            .DisegnaRettangolo = False
        End With

        ii = ii + 1
        With DatiStampaInizioReport(ii)

            .Nome = "TipoPensione"
            ' Name of the pension type, taken from DatiAnagrafe and placed in a 73-unit box
            ' starting at C3.
            .Testo = DatiAnagrafe.NomeTipoPensione
            .PosiX = C3
            .PosiY = RigaFoglio(RigaFoglioInizio1 + 6)

            .LarghezzaF = TrasformainCentPollici(73)
            .Larghezza = TrasformainCentPollici(73)

        End With

        ii = ii + 1
        With DatiStampaInizioReport(ii)
            '
            .Nome = "EtiDataPensione"
            .Testo = "Pens. Vecchiaia "
            .PosiX = C7 - TrasformainCentPollici(28)
            .PosiY = RigaFoglio(RigaFoglioInizio1 + 6)

            .LarghezzaF = TrasformainCentPollici(27)
            .Larghezza = TrasformainCentPollici(27)
            .AllineamentoF = StringAlignment.Far
            .DisegnaRettangolo = False
        End With
        ii = ii + 1

        With DatiStampaInizioReport(ii)

            .Nome = "DataPensione"
            ' Only this date goes through ToShortDateString. The other date fields are assigned as
            ' they come and take their default text conversion.
            .Testo = DatiAnagrafe.DataPensioneVecchiaia.ToShortDateString
            .PosiX = C7
            .PosiY = RigaFoglio(RigaFoglioInizio1 + 6)

            .AllineamentoF = StringAlignment.Center

        End With

        ii = ii + 1
        With DatiStampaInizioReport(ii)

            .Nome = "EtiDataPensioneAnz"
            .Testo = "Pens. Anzianità"
            .PosiX = C9 - TrasformainCentPollici(28)
            .PosiY = RigaFoglio(RigaFoglioInizio1 + 6)

            .LarghezzaF = TrasformainCentPollici(27)
            .Larghezza = TrasformainCentPollici(27)

            .AllineamentoF = StringAlignment.Far
            .DisegnaRettangolo = False
        End With

        ii = ii + 1
        With DatiStampaInizioReport(ii)
            .Nome = "DataPensioneAnz"
            ' The retirement date by length of service comes from CAV_DatePensionamento, not from
            ' DatiAnagrafe.
            .Testo = CAV_DatePensionamento.DataPensioneAnzianita
            .PosiX = C9
            .PosiY = RigaFoglio(RigaFoglioInizio1 + 6)

            .AllineamentoF = StringAlignment.Center

        End With

        ''''''''''''''''''''''''''''''''''''''' RIGA 7 FINE ''''''''''''''''''''''''''''''''''''''''

        '
        Return True

    End Function

    ''' <summary>
    ''' Header variant that shows the role instead of the pension rows. It fills slot 0 with a
    ''' filled background box and slots 1 to 18 with the header. Name, sex and dates come from
    ''' Anagrafe and the role from DatiAnagrafe.C_Carriera, so both must be set.
    ''' </summary>
    Private Function StampaInizioReport_No_Pensione(DatiStampaInizioReport() As TipoDatiStampa, Testo01 As String, Testo02 As String, ByRef e As System.Drawing.Printing.PrintPageEventArgs) As Boolean

        Dim Allineamento As StringAlignment
        Dim Allineamento9 As StringAlignment


        Allineamento = StringAlignment.Center
        Allineamento9 = StringAlignment.Near

        Dim PosiYCor As Integer
        Dim LinY As Integer

        Dim Larghezza As Integer
        Dim Altezz As Integer
        Dim AreaStampa As Integer
        Dim LimiteDestro As Integer
        Dim PosiInizio As Integer
        Dim PosiFInale As Integer
        Dim LimiteSopra As Integer
        Dim LimiteSotto As Integer
        Dim RigaFoglioI As Integer

        'nuoovo
        Dim FoglioDati As Point

        FoglioDati = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)

        '
        Dim IF1 As Integer = 6
        Dim IF2 As Integer = 18

        Dim Nr As Integer = IF2 - IF1
        Dim RigaFoglio(Nr) As Integer

        For I = 1 To Nr
            ' Same row table as in StampaInizioReport. The rows used here are 6, 8, 10 and 12, so
            ' the larger indexes of the table are the ones that matter.
            RigaFoglio(I) = ((IF1 + I - 1) * Altezza9) + (Altezza9 * 0.5)
        Next


        Larghezza = FoglioStampa.BaseAreaStampa
        Altezz = FoglioStampa.AltezzaAreaStampa
        AreaStampa = FoglioStampa.AreaStampa

        LimiteDestro = FoglioStampa.PosiXFIn
        PosiInizio = FoglioStampa.PosiXIn
        PosiFInale = FoglioStampa.PosiXFIn
        LimiteSopra = FoglioStampa.MargineSuperiore
        LimiteSotto = FoglioStampa.LimiteStampaInferiore

        Dim PosiInizioFoglio As New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        '
        RigaFoglioI = 6


        Dim NRTabulatori As Integer
        Dim Altezza1 As Single
        Dim Altezza2 As Single


        Dim Tabulatori() As TipoTabulatore
        Dim Nri As Integer
        Dim Nmill As Integer

        Dim Separazione As Integer

        Dim IRgAttuale As Integer

        Dim C1 As Integer
        Dim C2 As Integer
        Dim C3 As Integer
        Dim C4 As Integer
        Dim C5 As Integer
        Dim C6 As Integer
        Dim C7 As Integer
        Dim C8 As Integer
        Dim C9 As Integer
        Dim C10 As Integer
        Dim C11 As Integer
        C1 = PosiInizio
        C2 = PosiInizio + TrasformainCentPollici(2)
        C3 = PosiInizio + TrasformainCentPollici(20)
        C4 = PosiInizio + TrasformainCentPollici(70)
        C5 = PosiInizio + TrasformainCentPollici(100)
        C6 = PosiInizio + TrasformainCentPollici(110)
        C7 = PosiInizio + TrasformainCentPollici(120)

        C8 = PosiInizio + TrasformainCentPollici(150)
        C9 = PosiInizio + TrasformainCentPollici(170)

        Dim PosiFoglioAbile As New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn + (Altezza9 * 4))
        Dim HAbile As Integer = Altezza9 * 8
        Dim FoglioAbile As Size = New Size(Larghezza, HAbile)
        Dim RettangoloAbile As Rectangle = New Rectangle(PosiFoglioAbile, FoglioAbile)

        ' Slot 0 is set before the defaults loop, which starts at 1 and so leaves it as set here.
        With DatiStampaInizioReport(0)
            .Nome = "Rettangolo"
            .Testo = "Rettangolo"

            .PennaRettangolo = PennaCor
            '


            .Font = Font14BI

            .PosiX = PosiInizio
            ' Slot 0 is placed from MargineSuperiore, while the frame in StampaInizioReport is
            ' placed from PosiYIn. With Altezza9 = 20, the box starts 80 units below the margin
            ' and is 160 units high.
            .PosiY = FoglioStampa.MargineSuperiore + (Altezza9 * 4)
            .Altezza = HAbile
            .AltezzaF = HAbile
            .LarghezzaF = Larghezza
            .Larghezza = Larghezza


            .DisegnaRettangolo = True

            .ColoraRettangolo = True
            .ColoreRettangolo = Brushes.Bisque

            ' With transparent text and a Bisque fill, slot 0 is a coloured box whose text is not
            ' visible.
            .Coloretesto = Brushes.Transparent
            .AllineamentoF = StringAlignment.Far

            ''Alzarighe
            .RapportoAltezzaRiga = -2

        End With

        '
        For I = 1 To DatiStampaInizioReport.Count - 1
            ' Unlike the loop in StampaInizioReport, this defaults loop sets no width and no
            ' AllineamentoCor. Slots that set none themselves keep whatever the array already
            ' held.
            With DatiStampaInizioReport(I)
                .Font = Font9
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black

                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 1
                .AllineamentoF = StringAlignment.Near

            End With
        Next


        Dim PosiYCor1 As Integer

        ''''''''''''''''''''''''''''''''''''''  Testi inizio pagina '''''''''''''''''''''''''''''''''''
        ''
        Dim LinY1 As Integer
        Dim HLinV As Integer
        Dim ii As Integer
        PosiYCor1 = PosiInizioFoglio.Y + (Altezza9 * 2)
        Dim CoefRpporto As Single = (Larghezza + 0) / Font14BI.Height
        ii = 1
        With DatiStampaInizioReport(ii)
            .Nome = "Comunicazione"
            .Testo = Testo01
            .Font = Font14BI
            ' Here the title starts at C2, 2 units in, but it keeps the full print width.
            .PosiX = C2
            .PosiY = PosiYCor1
            .Altezza = Font14BI.Height * 1.1
            .AltezzaF = Font14BI.Height * 1.1
            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .DisegnaRettangolo = True
            .ColoraRettangolo = True
            .ColoreRettangolo = Brushes.Bisque
            .Coloretesto = Brushes.Black
            .AllineamentoF = StringAlignment.Far
            ''Alzarighe
            .RapportoAltezzaRiga = 2

        End With
        ii = ii + 1
        With DatiStampaInizioReport(ii)

            .Nome = "EtiSpiegazione"
            .Testo = Testo02

            .PosiX = C2
            .PosiY = PosiYCor1

            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa

            .Font = Font9I
            .AllineamentoF = StringAlignment.Center
            .DisegnaRettangolo = False

        End With

        ii = ii + 1

        PosiYCor1 = PosiInizioFoglio.Y + (Altezza9 * 2)

        Dim RigaFoglioInizio1 As Integer

        ' Rows start at 6 and move down 2 per line: 6, 8, 10, 12. RigaFoglio ends at index 12, so
        ' adding one more header line this way would throw IndexOutOfRangeException.
        RigaFoglioInizio1 = 6


        With DatiStampaInizioReport(ii)

            .Nome = "EtiDataRichiesta"
            .Testo = "Data Richiesta"

            .PosiX = C3
            ' RigaFoglio(6) is y 230 with Altezza9 = 20. The following rows, at indexes 8, 10 and
            ' 12, are 270, 310 and 350.
            .PosiY = RigaFoglio(RigaFoglioInizio1)

            .DisegnaRettangolo = False

            .LarghezzaF = TrasformainCentPollici(25)

            .Larghezza = TrasformainCentPollici(25)

        End With


        ii = ii + 1
        With DatiStampaInizioReport(ii)
            .Nome = "DataRichiesta"

            .Testo = Date.Now.ToShortDateString
            ' The date box starts at C4 + 5, which is 75 units in, well past the 25-unit label
            ' that starts at C3 = 20.
            .PosiX = C4 + TrasformainCentPollici(5)
            .PosiY = RigaFoglio(RigaFoglioInizio1)
            .DisegnaRettangolo = True
            .AllineamentoF = StringAlignment.Center

        End With

        ii = ii + 1
        RigaFoglioInizio1 = RigaFoglioInizio1 + 2

        With DatiStampaInizioReport(ii)
            .Nome = "EtiCognomeNome"
            .Testo = "Nome"
            .PosiX = C3
            '
            .PosiY = RigaFoglio(RigaFoglioInizio1)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Near

        End With

        ii = ii + 1
        With DatiStampaInizioReport(ii)
            .Nome = "EtiSesso"
            .Testo = "Sesso"
            .PosiX = C7 - TrasformainCentPollici(12)
            .PosiY = RigaFoglio(RigaFoglioInizio1)
            .DisegnaRettangolo = False

            .LarghezzaF = TrasformainCentPollici(11)
            .Larghezza = TrasformainCentPollici(11)

            .AllineamentoF = StringAlignment.Far
        End With

        ii = ii + 1
        With DatiStampaInizioReport(ii)
            .Nome = "EtiNatoil"
            .Testo = "Nato il"
            .PosiX = C9 - TrasformainCentPollici(21)
            .PosiY = RigaFoglio(RigaFoglioInizio1)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Far

        End With

        ii = ii + 1
        With DatiStampaInizioReport(ii)
            .Nome = "CognomeNome"
            .Testo = Anagrafe.Cognome & "  " & Anagrafe.Nome
            ' The name box starts 25 units after C3, at 45, after the end of the Nome label.
            .PosiX = C3 + TrasformainCentPollici(25)
            .PosiY = RigaFoglio(RigaFoglioInizio1)
            .DisegnaRettangolo = True

            .LarghezzaF = TrasformainCentPollici(86)
            .Larghezza = TrasformainCentPollici(86)
        End With


        ii = ii + 1
        With DatiStampaInizioReport(ii)
            .Nome = "Sesso"
            .Testo = Anagrafe.Sesso
            .PosiX = C7 - TrasformainCentPollici(10)
            .PosiY = RigaFoglio(RigaFoglioInizio1)

            .LarghezzaF = TrasformainCentPollici(11)
            .Larghezza = TrasformainCentPollici(11)
            .AllineamentoF = StringAlignment.Center

        End With

        ii = ii + 1
        With DatiStampaInizioReport(ii)
            .Nome = "NatoIl"
            .Testo = Anagrafe.DataNascita
            .PosiX = C9 - TrasformainCentPollici(20)
            .PosiY = RigaFoglio(RigaFoglioInizio1)
            .AllineamentoF = StringAlignment.Center

        End With

        ii = ii + 1
        '
        RigaFoglioInizio1 = RigaFoglioInizio1 + 2
        With DatiStampaInizioReport(ii)
            .Nome = "EtiQualifica"

            .Testo = "Qualifica"
            .PosiX = C3
            .PosiY = RigaFoglio(RigaFoglioInizio1)

            .LarghezzaF = TrasformainCentPollici(15)
            .Larghezza = TrasformainCentPollici(15)

            .DisegnaRettangolo = False
        End With

        ii = ii + 1
        With DatiStampaInizioReport(ii)
            .Nome = "Qualifica"
            ' The role name comes from TrovaNomeMansione, given Anagrafe's role code read with the
            ' argument True.
            .Testo = TrovaNomeMansione(Anagrafe.CodiceMansione(True))
            .PosiX = C4
            .PosiY = RigaFoglio(RigaFoglioInizio1)

            .LarghezzaF = TrasformainCentPollici(73)
            .Larghezza = TrasformainCentPollici(73)

            .DisegnaRettangolo = True
        End With
        ii = ii + 1
        ' RigaFoglio(12) is the fourth and last row. The role type line shares it with the two
        ' hiring dates.
        RigaFoglioInizio1 = RigaFoglioInizio1 + 2
        With DatiStampaInizioReport(ii)
            .Nome = "EtiRuolo"
            .Testo = "Ruolo "
            .PosiX = C3
            .PosiY = RigaFoglio(RigaFoglioInizio1)

            .LarghezzaF = TrasformainCentPollici(15)
            .Larghezza = TrasformainCentPollici(15)
            .DisegnaRettangolo = False

        End With

        ii = ii + 1
        With DatiStampaInizioReport(ii)
            .Nome = "Ruolo"
            .Testo = DatiAnagrafe.C_Carriera.TipoRuolo
            .PosiX = C4
            .PosiY = RigaFoglio(RigaFoglioInizio1)

            .LarghezzaF = TrasformainCentPollici(73)
            .Larghezza = TrasformainCentPollici(73)

            .DisegnaRettangolo = True

        End With
        ii = ii + 1
        With DatiStampaInizioReport(ii)
            .Nome = "EtiImmGiuridica"

            .Testo = "Imm Giuridica"
            .PosiX = C7 - TrasformainCentPollici(28)
            .PosiY = RigaFoglio(RigaFoglioInizio1)
            .LarghezzaF = TrasformainCentPollici(27)
            .Larghezza = TrasformainCentPollici(27)
            .AllineamentoF = StringAlignment.Far
            .DisegnaRettangolo = False
        End With
        ii = ii + 1

        With DatiStampaInizioReport(ii)

            .Nome = "ImmGiuridica"
            .Testo = Anagrafe.DataImmissioneGiuridica
            .PosiX = C7
            .PosiY = RigaFoglio(RigaFoglioInizio1)

            .AllineamentoF = StringAlignment.Center

        End With

        ii = ii + 1
        With DatiStampaInizioReport(ii)

            .Nome = "EtiImmEconomica"
            .Testo = "Imm. Economica"
            .PosiX = C9 - TrasformainCentPollici(28)
            .PosiY = RigaFoglio(RigaFoglioInizio1)

            .LarghezzaF = TrasformainCentPollici(27)
            .Larghezza = TrasformainCentPollici(27)

            .AllineamentoF = StringAlignment.Far
            .DisegnaRettangolo = False
        End With

        ii = ii + 1
        With DatiStampaInizioReport(ii)
            .Nome = "ImmEconomica"
            .Testo = Anagrafe.DataImmissioneEconomica
            .PosiX = C9
            .PosiY = RigaFoglio(RigaFoglioInizio1)

            .AllineamentoF = StringAlignment.Center

        End With

        Return True

    End Function

    ''' <summary>
    ''' Fills exactly slots 1 to 7 with the footer: separator line, disclaimer, date label and
    ''' value, two more notes and the program name. Nothing is drawn here. The array needs at least
    ''' 8 slots; a shorter one is reported, left partly filled, and the function returns False.
    ''' </summary>
    Private Function StampaNotaBene(DatiStampaNotaBene() As TipoDatiStampa) As Boolean
        Dim SeparazioneReale As Single
        Dim Elem As TipoDatiStampa
        Dim h9 As Single
        Dim RigaDati As Integer

        Dim CoefAllineamento As Single
        Dim PosiX1 As Integer
        '
        Try
            Dim PosixIniziale As Integer
            Dim PosiYFinale As Integer

            PosixIniziale = FoglioStampa.MargineSinistro
            ' The footer is placed from PosiYFin, the bottom of the print area, not from
            ' MargineInferiore, which the page handlers read.
            PosiYFinale = FoglioStampa.PosiYFin

            h9 = Font9.Height
            ' The footer is anchored upwards from PosiYFin by two rows of Font9. With h9 = 15 and
            ' PosiYFin = 1000, the line is at 970 and the first text row at 978 (970 + 7.5 rounded
            ' to even). The next rows follow at 993 and 1008.
            RigaDati = PosiYFinale - CInt(2 * h9)
            'stampnota bene
            ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

            'Line
            '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            '
            ' 
            Dim II As Integer
            '
            '
            II = 1

            With DatiStampaNotaBene(II)
                .Nome = "Linea"
                ' The separator is an item with empty text and a rectangle across the full print
                ' width. Its RapportoAltezzaRiga of -1 differs from the 1 used by the text items.
                .Testo = ""
                .PosiX = PosixIniziale
                .PosiY = RigaDati

                .PennaRettangolo = PennaCor
                .ColoreRettangolo = Brushes.Black

                .LarghezzaF = FoglioStampa.BaseAreaStampa
                .Larghezza = FoglioStampa.BaseAreaStampa

                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = -1
                .AllineamentoF = StringAlignment.Center

            End With
            RigaDati = CInt(RigaDati + (0.5 * h9))
            ''''''''''
            ' Linea
            II = II + 1
            ''
            With DatiStampaNotaBene(II)

                .Nome = "Testo01"
                ' The first text row holds this note on the left and the date label and value at
                ' 150 and 165 units.
                .Testo = "Gli importi sono solo indicativi"

                .Font = Font9I
                .PennaRettangolo = PennaCor
                .PosiX = PosixIniziale
                .PosiY = RigaDati

                .LarghezzaF = TrasformainCentPollici(130)
                .Larghezza = TrasformainCentPollici(130)
                .DisegnaRettangolo = False
                .ColoraRettangolo = False
                .ColoreRettangolo = Brushes.Black
                .Coloretesto = Brushes.Black

                '
                .AllineamentoF = StringAlignment.Near
                .RapportoAltezzaRiga = 1
            End With


            II = II + 1
            ' data
            With DatiStampaNotaBene(II)
                '
                .Nome = "Data"
                .Testo = "Data"
                .Font = Font9
                ' The label is 15 units wide starting at 150, so it ends at 165, where the date
                ' value starts.
                .PosiX = PosixIniziale + TrasformainCentPollici(150)
                .PosiY = RigaDati
                .PennaRettangolo = PennaCor

                .LarghezzaF = TrasformainCentPollici(15)
                .Larghezza = TrasformainCentPollici(15)

                .DisegnaRettangolo = False
                .ColoraRettangolo = False
                .ColoreRettangolo = Brushes.Black
                .Coloretesto = Brushes.Black
                .AllineamentoF = StringAlignment.Center
                .RapportoAltezzaRiga = 1

                .PennaRettangolo = PennaCor

            End With

            II = II + 1

            With DatiStampaNotaBene(II)
                ' This Nome repeats the label's "Data". The drawing loops test Nome only for
                ' emptiness, so the repeated name does not affect them.
                .Nome = "Data"
                ' The value next to the "Data" label, taken at print time like the header date.
                .Testo = Date.Now.ToShortDateString
                .Font = Font9I
                .PosiX = PosixIniziale + TrasformainCentPollici(165)
                .PosiY = RigaDati

                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)

                .PennaRettangolo = PennaCor

                .DisegnaRettangolo = False
                .ColoraRettangolo = False
                .ColoreRettangolo = Brushes.Black
                .Coloretesto = Brushes.Black
                .AllineamentoF = StringAlignment.Near
                .RapportoAltezzaRiga = 1
            End With

            RigaDati = RigaDati + h9

            II = II + 1
            With DatiStampaNotaBene(II)
                '
                .Nome = "Testo02"
                .Testo = "I calcoli sono stati effettuati con la normativa in vigore a fine 2021"
                .Font = Font9I
                .PosiX = PosixIniziale
                ' Second text row, one Font9 height below the first. The third row follows at the
                ' same distance.
                .PosiY = RigaDati


                .LarghezzaF = TrasformainCentPollici(230)
                .Larghezza = TrasformainCentPollici(230)

                .DisegnaRettangolo = False
                .ColoraRettangolo = False
                .ColoreRettangolo = Brushes.Black
                .Coloretesto = Brushes.Black
                .AllineamentoF = StringAlignment.Near
                .RapportoAltezzaRiga = 1

            End With
            RigaDati = RigaDati + h9
            II = II + 1
            With DatiStampaNotaBene(II)

                .Nome = "Testo03"
                .Testo = "Eventuali variazioni della stessa possono rendere i dati del tutto errati"

                .Font = Font9I
                .PosiX = PosixIniziale
                .PosiY = RigaDati
                '
                .LarghezzaF = TrasformainCentPollici(130)
                .Larghezza = TrasformainCentPollici(130)


                .DisegnaRettangolo = False
                .ColoraRettangolo = False
                .ColoreRettangolo = Brushes.Black
                .Coloretesto = Brushes.Black
                .AllineamentoF = StringAlignment.Near
                .RapportoAltezzaRiga = 1
            End With

            II = II + 1
            ' Testo04 shares the row of Testo03. Testo03 takes the first 130 units and Testo04 the
            ' next 65, right-aligned.
            With DatiStampaNotaBene(II)

                .Nome = "Testo04"
                .Testo = "Elaborazione: Programma Pensioni2022"
                .Font = Font9I
                .PosiX = PosixIniziale + TrasformainCentPollici(130)
                .PosiY = RigaDati
                '
                .PennaRettangolo = PennaCor
                .LarghezzaF = TrasformainCentPollici(65)
                .Larghezza = TrasformainCentPollici(65)
                .DisegnaRettangolo = False
                .ColoraRettangolo = False
                .ColoreRettangolo = Brushes.Black
                .Coloretesto = Brushes.Black
                .AllineamentoF = StringAlignment.Far
                .RapportoAltezzaRiga = 1
                '
            End With

            ''''
            ''''''''''''''''''''''''''''''''''''''''''''''''

        Catch ex As Exception
            MostraErrore(ex, "Stampa Nota Bene", "")
            Return False
        End Try
        Return True
        '
    End Function

    ''' <summary>
    ''' Ignores both arguments and always returns False.
    ''' </summary>
    Friend Function BakStampaInizioPagina(Testo As String, ByRef e As System.Drawing.Printing.PrintPageEventArgs) As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Ignores both arguments and always returns False.
    ''' </summary>
    Public Function BakStampaInizioReport(Testo As String, ByRef e As System.Drawing.Printing.PrintPageEventArgs) As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Passes the DatiStampa field to StampaTestoCor forty times with nothing changed between
    ''' calls, then returns False.
    ''' </summary>
    Public Function BakStampaCorpoReport(ByRef e As System.Drawing.Printing.PrintPageEventArgs) As Boolean
        For I As Integer = 1 To 40
            StampaTestoCor(DatiStampa, e)
        Next
        Return False
    End Function

    ''' <summary>
    ''' Holds one piece of text with its pens, brushes, position and size. Being a Structure, a copy
    ''' made by assignment is independent of the original.
    ''' </summary>
    Friend Structure EldazaTipoDatiStampa
        Dim Testo As String
        Dim Font As Font
        Dim PennaTesto As Pen
        Dim PennaRettangolo As Pen

        Dim ColoreRettangolo As Brush
        Dim Coloretesto As Brush
        ''''''
        Dim PosiX As Integer
        Dim PosiY As Integer

        Dim DimensioniF As SizeF
        Dim Dimensioni As Size

        ''' <summary>
        ''' Holds a whole StringFormat, not a single StringAlignment value.
        ''' </summary>
        Dim AllineamentoF As StringFormat
        Dim ColoraRettangolo As Boolean
        Dim DisegnaRettangolo As Boolean

        ''' <summary>
        ''' Row height is the font height plus 20 percent, rounded: a 15-unit font gives 18. Font
        ''' must be set, or this throws NullReferenceException.
        ''' </summary>
        Friend Function AltezzaRiga() As Integer
            'calcola l'altezza della riga
            Return CInt(Me.Font.Height * 1.2)
        End Function
        ''' <summary>
        ''' Uses the function name as its result variable. Point is a structure, so the caller gets
        ''' a copy of PosiX and PosiY as they were at the moment of the call.
        ''' </summary>
        Friend Function PuntoIN() As Point
            PuntoIN.X = Me.PosiX
            PuntoIN.Y = Me.PosiY
            Return (PuntoIN)
        End Function


    End Structure


    ''' <summary>
    ''' Page number with the first and last grid row printed on that page.
    ''' </summary>
    Friend Structure TipoPaginaNumero

        Public Numero As Integer
        Public RigaIniziale As Integer
        Public RigaFinale As Integer
    End Structure


End Class
