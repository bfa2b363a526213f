' Lays out the printed report of a job change by filling a caller-supplied array of TipoDatiStampa
' entries, one per printed cell or symbol, with text, font, position, width, alignment and box
' settings. A first pass gives every entry from index 1 upward the same defaults. The report body
' then overwrites selected fields entry by entry, from index 1 upward, while a vertical cursor
' moves down the page in multiples of one text row. Texts are copied from the form's controls as
' they stand when the method runs, so nothing is computed here and the labels must already hold
' the results. Bold headings split the page into blocks: the change date and jobs, seniority at
' the change, new salary, the ad personam amount, the new seniority and the next class-change
' date.
Imports CalcoloPensioni.CLPServizi
Imports CalcoloPensioni.CCosti
Imports CalcoloPensioni.StampeFunzioni

Partial Public Class FrmInquadramentoCambioMansione
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Fills DatiStampa in place and returns True on every path that finishes; failures surface
    ''' only as exceptions. The body writes indexes 1 through 103, so the array needs at least 104
    ''' elements, or an IndexOutOfRangeException is thrown at the first index past its end. Index 0
    ''' is never touched, and entries above 103 keep only the defaults from the first loop. The
    ''' method draws nothing itself; it only sets fields, and printing happens wherever the filled
    ''' array is consumed.
    ''' </summary>
    Friend Function RptCambioMansione(ByVal DatiStampa() As VbStampaFunzioni.TipoDatiStampa) As Boolean
        ' Stile is the default font for every entry. Grassetto replaces it only on the block
        ' headings and on the change date and its value.
        Dim Stile As System.Drawing.Font
        Dim Grassetto As System.Drawing.Font
        Dim Corsivo As System.Drawing.Font
        ' One pen, 0.05 wide, is set as both the rectangle pen and the text pen of every entry.
        ' The two fonts and this pen are shared by reference across the array and are not disposed
        ' here, so they must stay usable until the array has been printed.
        Dim PennaS As System.Drawing.Pen
        ' Loop counter for the defaults pass; its value also becomes each entry's placeholder
        ' text.
        Dim IndiceI As Integer
        ' Row height taken from Stile.Height, an Integer. Every vertical step is a multiple of it.
        ' Fractional steps produce a Double that is narrowed back into the Integer cursor with VB
        ' rounding: with a height of 15, a 1.5 step adds 22.5, so a cursor at 200 becomes 222,
        ' because .5 rounds to the even integer; a 1.2 step adds 18.
        Dim AltezzaRiga As Integer
        ' Full print width, used only by the four entries named Linea.
        Dim BaseStampa As Integer
        ' Only the Y of this point is read, to place the first row.
        Dim TopIniziale As System.Drawing.Point
        Dim BottomFoglio As Integer
        Dim AltezzaArea As Integer
        ' PosiXO is the X origin given to the Linea entries.
        Dim PosiXO, PosiXF As Integer
        ' Single copy of the X origin; adding it to TrasformainCentPollici(5) gives a value that
        ' is narrowed into the Integer ColonnaSimboli.
        Dim inizio As Single

        Dim ColonnaSimboli As Integer
        Dim ColonnaDatiStipendio As Integer
        ' X of the value column. Year, month and day cells sit at offsets 0, 10 and 20
        ' (TrasformainCentPollici arguments) from it, and the first operand of each formula row
        ' starts here.
        Dim ColonnaAnzianità As Integer
        Dim ColonnaCalcoli As Integer
        Dim ColonnaNumeri As Integer
        ' Current alignment, changed several times in the body. Entries that read it take whatever
        ' value was set last, so moving a block changes its alignment: from 217 to 1015 it is
        ' Near, then Center, then Near again after 1132.
        Dim AllineamentoNumeri As StringAlignment
        Dim Importo As Single
        Dim Altro As Single
        Dim colonnafinale As Integer
        ' Index of the entry being filled. It must be incremented before every With block; if an
        ' increment is skipped, the next block overwrites the previous entry.
        Dim IndiceDatiStampa As Integer
        ' Vertical cursor. Entries on the same printed row share its value, and it only grows.
        Dim PosiYC As Integer


        Stile = New System.Drawing.Font("Arial", 9, FontStyle.Regular)
        Grassetto = New System.Drawing.Font("Arial", 9, FontStyle.Bold)
        Corsivo = New System.Drawing.Font("Arial", 9, FontStyle.Italic)
        PennaS = New System.Drawing.Pen(Color.Black, 0.05)

        ' Aggiusta Altezza Riga
        AltezzaRiga = Stile.Height


        ' Full width of the print area; it serves as Larghezza for each separator row named Linea.
        BaseStampa = FoglioStampa.BaseAreaStampa

        ' Starting point read from FoglioStampa; only its Y is used, to place the first row.
        TopIniziale = New Point(FoglioStampa.PosiXIn(), FoglioStampa.PosiYIn())
        PosiXF = FoglioStampa.PosiXFIn
        BottomFoglio = FoglioStampa.PosiYFin

        ' X origin from FoglioStampa; given to the Linea entries so they start at the left of the
        ' print area.
        PosiXO = FoglioStampa.PosiXIn

        inizio = FoglioStampa.PosiXIn()
        ' Default X for every entry and the anchor for the operator and operand columns of the
        ' formula rows. All labels that set no PosiX print here.
        ColonnaSimboli = inizio + TrasformainCentPollici(5)
        ColonnaDatiStipendio = FoglioStampa.PosiXIn() + TrasformainCentPollici(25)
        ' Value column: each label's value is placed here on the same row.
        ColonnaAnzianità = FoglioStampa.PosiXIn() + TrasformainCentPollici(70)
        ColonnaCalcoli = FoglioStampa.PosiXIn() + TrasformainCentPollici(100)
        ColonnaNumeri = FoglioStampa.PosiXIn() + TrasformainCentPollici(120)
        'inizializzo dei dati da costanti che indicheranno:

        ' le font
        ' i colori
        ' le penne
        ' le condizioni dei rettangoli
        For IndiceI = 1 To DatiStampa.Count - 1
            ' Defaults pass over indexes 1 to Count-1; on an empty array the range is empty and
            ' the first access below throws. Each With block in the body changes only the fields
            ' it names, and everything else comes from here: regular font, a box drawn, width
            ' TrasformainCentPollici(19) with 18 for the text, right (Far) alignment, X at
            ' ColonnaSimboli. For example, the salary values such as Etistipmat set only Nome,
            ' Testo and position, so they print boxed and right-aligned at the default width.
            With DatiStampa(IndiceI)
                .Font = Stile
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaS
                .PennaTesto = PennaS
                .ColoreRettangolo = Brushes.Black
                ' A brush is set, but filling is off, so boxes get an outline only.
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                ' Text entries keep a ratio of 1; only the four Linea entries change it, to -1.
                .RapportoAltezzaRiga = 1
                .Larghezza = TrasformainCentPollici(19)
                .LarghezzaF = TrasformainCentPollici(18)
                .AllineamentoF = StringAlignment.Far
                ' Each entry carries its own index as text until the body replaces it. Entries the
                ' body never reaches keep this number.
                .Testo = IndiceI.ToString
                ' PosiY is not set in this loop; an entry gets a vertical position only from the
                ' body.
                .PosiX = ColonnaSimboli
            End With
        Next
        ' Labels start left-aligned; this value is read by the blocks below until it is changed at
        ' 177.
        AllineamentoNumeri = StringAlignment.Near

        'inizio a dare le indicazioni per la stampa
        ' intestazione  Indicazioni del dipendente

        PosiYC = TopIniziale.Y() + TrasformainCentPollici(14) + 155
        ' PosiYC has just been set to the top Y plus TrasformainCentPollici(14) plus a fixed 155,
        ' which places the first row. Entry numbering starts at 1, as in the defaults loop.
        IndiceDatiStampa = 1
        ' Bold heading label on the first row, without a box and wider than the default so the
        ' text fits.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "DataCalcolo"
            .Testo = "Data Cambio Mansione"
            .Font = Grassetto
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(55)
            .Larghezza = TrasformainCentPollici(55)
            .DisegnaRettangolo = False
            .AllineamentoF = AllineamentoNumeri
        End With
        IndiceDatiStampa += 1
        ' Change date copied from TDataCalcolo, bold, centered and boxed by default, in the value
        ' column on the same row as its label.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "TxtDataCalcolo"
            .Testo = TDataCalcolo.Text
            .Font = Grassetto
            .PosiX = ColonnaAnzianità
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(30)
            .Larghezza = TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Center
        End With



        ' A step of one and a half rows separates the date from the job rows.
        PosiYC = PosiYC + AltezzaRiga * 1.5
        IndiceDatiStampa += 1
        ' Label for the previous job; no box, so only the value beside it is framed.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "MansionePrecedente"
            .Testo = "Mansione Precedetene"
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(60)
            .Larghezza = TrasformainCentPollici(60)
            .DisegnaRettangolo = False
            .AllineamentoF = AllineamentoNumeri
        End With
        IndiceDatiStampa += 1


        ' Previous job as shown in CmbMansionePrecedente; it is wider than the default cell,
        ' boxed, and left-aligned through AllineamentoNumeri.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "CmbMansionePrecedente"
            .Testo = CmbMansionePrecedente.Text
            .PosiX = ColonnaAnzianità
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(70)
            .Larghezza = TrasformainCentPollici(70)
            .AllineamentoF = AllineamentoNumeri
        End With

        IndiceDatiStampa += 1
        ' A single-row step; the two job rows are adjacent.
        PosiYC = PosiYC + AltezzaRiga

        With DatiStampa(IndiceDatiStampa)
            .Nome = "MansioneSuccessiva"
            .Testo = "Mansione Successiva"
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(60)
            .Larghezza = TrasformainCentPollici(60)
            .DisegnaRettangolo = False
            .AllineamentoF = AllineamentoNumeri
        End With
        IndiceDatiStampa += 1


        ' Next job from CmbMansioneSuccessiva, laid out exactly like the previous job one row
        ' above.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "CmbMansioneSuccessiva"
            .Testo = CmbMansioneSuccessiva.Text
            .PosiX = ColonnaAnzianità
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(70)
            .Larghezza = TrasformainCentPollici(70)
            .AllineamentoF = AllineamentoNumeri
        End With

        ' Two rows of gap before the seniority heading.
        PosiYC = PosiYC + AltezzaRiga * 2


        IndiceDatiStampa += 1
        ' Bold heading of the seniority block; its width of 90 is the widest label so far.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiAnzianita"
            .Testo = "Anzianità alla data del cambio mansione"
            .Font = Grassetto
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(90)
            .Larghezza = TrasformainCentPollici(90)
            .DisegnaRettangolo = False
            .AllineamentoF = AllineamentoNumeri
        End With


        ' Column headings are centered; the switch lasts until 217, where labels return to Near.
        AllineamentoNumeri = StringAlignment.Center
        PosiYC = PosiYC + AltezzaRiga * 1.3
        IndiceDatiStampa += 1
        ' Three unboxed headings, each 10 wide, at offsets 0, 10 and 20 from ColonnaAnzianità.
        ' These positions are the grid under which all the year, month and day cells below are
        ' placed.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiAnni"
            .Testo = "Anni"
            .PosiX = ColonnaAnzianità
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(10)
            .Larghezza = TrasformainCentPollici(10)
            .AllineamentoF = AllineamentoNumeri
            .DisegnaRettangolo = False
        End With
        IndiceDatiStampa += 1

        AllineamentoNumeri = StringAlignment.Center
        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiMesi"
            .Testo = "Mesi"
            .PosiX = ColonnaAnzianità + TrasformainCentPollici(10)
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(10)
            .Larghezza = TrasformainCentPollici(10)
            .AllineamentoF = AllineamentoNumeri
            .DisegnaRettangolo = False
        End With
        IndiceDatiStampa += 1

        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiGiorni"
            .Testo = "Giorni"
            .PosiX = ColonnaAnzianità + TrasformainCentPollici(20)
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(10)
            .Larghezza = TrasformainCentPollici(10)
            .AllineamentoF = AllineamentoNumeri
            .DisegnaRettangolo = False
        End With

        ' A step of 1.2 rows, then labels return to left alignment.
        PosiYC = PosiYC + 1.2 * AltezzaRiga
        AllineamentoNumeri = StringAlignment.Near
        IndiceDatiStampa += 1

        ' Row label; its AllineamentoF is set explicitly to Near, independently of
        ' AllineamentoNumeri.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiAnniGiuridici"
            .Testo = "Utile ai fini giuridici ed economici"
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(60)
            .Larghezza = TrasformainCentPollici(60)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Near
        End With

        IndiceDatiStampa += 1
        ' Year value under the Anni heading. Its box is 10 wide, matching the heading, while the
        ' text area is 8; with no AllineamentoF set it keeps the default right alignment.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "AnniGiuridici"
            .Testo = TxtAnniGiuridici.Text
            .PosiX = ColonnaAnzianità
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
        End With
        IndiceDatiStampa += 1

        ' Month and day values follow at offsets 10 and 20 with the same sizes, so each cell lines
        ' up under its heading.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "MesiGiuridici"
            .Testo = TxtMesiGiuridici.Text
            .PosiX = ColonnaAnzianità + TrasformainCentPollici(10)
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
        End With



        IndiceDatiStampa += 1
        With DatiStampa(IndiceDatiStampa)

            .Nome = "GiorniGiuridici"
            .Testo = TxtGiorniGiuridici.Text
            .PosiX = ColonnaAnzianità + TrasformainCentPollici(20)
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
        End With
        PosiYC = PosiYC + AltezzaRiga


        ' Second seniority row, laid out like the one above.
        IndiceDatiStampa += 1
        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiAnniEconomici"
            .Testo = "Utile ai soli fini economici"
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(60)
            .Larghezza = TrasformainCentPollici(60)
            .DisegnaRettangolo = False
            .AllineamentoF = AllineamentoNumeri
        End With
        IndiceDatiStampa += 1

        With DatiStampa(IndiceDatiStampa)
            .Nome = "AnniEconomici"
            .Testo = TxtAnniEconomici.Text
            .PosiX = ColonnaAnzianità
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
        End With
        IndiceDatiStampa += 1
        With DatiStampa(IndiceDatiStampa)

            .Nome = "MesiEconomici"
            .Testo = TxtMesiEconomici.Text
            .PosiX = ColonnaAnzianità + TrasformainCentPollici(10)
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
        End With
        IndiceDatiStampa += 1
        With DatiStampa(IndiceDatiStampa)

            .Nome = "GiorniEconomici"
            .Testo = TxtGiorniEconomici.Text
            .PosiX = ColonnaAnzianità + TrasformainCentPollici(20)
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
        End With

        ' Totals row for the previous job: the three cells copy the EtiAnni, EtiMesi and EtiGiorni
        ' VecchiaMansione labels.
        PosiYC = PosiYC + AltezzaRiga
        IndiceDatiStampa += 1
        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiAnniTotali"
            .Testo = "Totale"
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(60)
            .Larghezza = TrasformainCentPollici(60)
            .AllineamentoF = AllineamentoNumeri
            .DisegnaRettangolo = False
        End With

        IndiceDatiStampa += 1
        With DatiStampa(IndiceDatiStampa)
            .Nome = "AnniTotaliVecchiaMansione"
            .Testo = EtiAnniVecchiaMansione.Text
            .PosiX = ColonnaAnzianità
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
        End With
        IndiceDatiStampa += 1
        With DatiStampa(IndiceDatiStampa)

            .Nome = "MesiTotaliVecchiaMansione"
            .Testo = EtiMesiVecchiaMansione.Text
            .PosiX = ColonnaAnzianità + TrasformainCentPollici(10)
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
        End With
        IndiceDatiStampa += 1
        ' Nome here lacks a Giorni prefix, but the text is the day total, placed in the day
        ' column.
        With DatiStampa(IndiceDatiStampa)

            .Nome = "TotaliVecchiaMansione"
            .Testo = EtiGiorniVecchiaMansione.Text
            .PosiX = ColonnaAnzianità + TrasformainCentPollici(20)
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
        End With

        IndiceDatiStampa += 1
        ' Each Linea entry starts at PosiXO, spans BaseStampa, has empty text and uses a
        ' RapportoAltezzaRiga of -1; these are the only entries with that value. It keeps the
        ' default box.
        PosiYC = PosiYC + AltezzaRiga * 1.5

        With DatiStampa(IndiceDatiStampa)
            .Nome = "Linea"
            .Testo = ""
            .PosiX = PosiXO
            .PosiY = PosiYC
            .RapportoAltezzaRiga = -1
            .LarghezzaF = TrasformainCentPollici(60)
            .Larghezza = BaseStampa
        End With

        IndiceDatiStampa += 1
        PosiYC = PosiYC + AltezzaRiga
        With DatiStampa(IndiceDatiStampa)

            ' Bold heading of the new salary block. Nome EtiCalcolo is used again at 611, so Nome
            ' does not identify an entry uniquely; only the index does.
            .Nome = "EtiCalcolo"
            .Testo = "Calcolo nuovo stipendio"
            .Font = Grassetto
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(65)
            .Larghezza = TrasformainCentPollici(65)
            .AllineamentoF = AllineamentoNumeri
            .DisegnaRettangolo = False
        End With


        IndiceDatiStampa += 1
        PosiYC = PosiYC + AltezzaRiga * 1.5
        ' Row for the class held in the previous job.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "ClasseIniziale"
            .Testo = "Classe nella mansione precedente"
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(65)
            .Larghezza = TrasformainCentPollici(65)
            .AllineamentoF = AllineamentoNumeri
            .DisegnaRettangolo = False
        End With

        IndiceDatiStampa += 1
        With DatiStampa(IndiceDatiStampa)

            ' LarghezzaF is narrowed to 8, but Larghezza keeps the default of 19.
            .Nome = "EticlasseIniziale"
            .Testo = EtiClasseIniziale.Text
            .PosiX = ColonnaAnzianità
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(8)
        End With

        PosiYC = PosiYC + AltezzaRiga * 1.5
        IndiceDatiStampa += 1

        ' Label for the accrued salary in the previous job; its value follows at the default cell
        ' size.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "StupendioMaturatoQ_P"
            .Testo = "Stipendio maturato qualifica provenienza"
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(65)
            .Larghezza = TrasformainCentPollici(65)
            .AllineamentoF = AllineamentoNumeri
            .DisegnaRettangolo = False
        End With
        IndiceDatiStampa += 1

        ' Value copied from Etistipmat into the value column.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiStupendioMaturatoQ_P"
            .Testo = Etistipmat.Text
            .PosiX = ColonnaAnzianità
            .PosiY = PosiYC
        End With

        IndiceDatiStampa += 1
        PosiYC = PosiYC + AltezzaRiga

        ' DisegnaRettangolo is assigned twice with the same value; the result is an unboxed label.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "StupendioInizialeQ_P"
            .Testo = "Stipendio iniziale qualifica provenienza"
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(65)
            .Larghezza = TrasformainCentPollici(65)
            .DisegnaRettangolo = False
            .AllineamentoF = AllineamentoNumeri
            .DisegnaRettangolo = False
        End With

        IndiceDatiStampa += 1

        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiStipendioInizialeQ_P"
            .Testo = Etistipin.Text
            .PosiX = ColonnaAnzianità
            .PosiY = PosiYC
        End With
        IndiceDatiStampa += 1

        PosiYC = PosiYC + AltezzaRiga

        ' Formula row. The first operand is at ColonnaAnzianità; in TrasformainCentPollici
        ' arguments, the operator sits at ColonnaSimboli plus 85, the second operand at plus 90,
        ' "=" at plus 110 and the result at plus 115. The row prints Etistipmat01 - EtistipIn01 =
        ' EtiDiffStip.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "Differenza importiQ_P"
            .Testo = "Differenza importi"
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(50)
            .Larghezza = TrasformainCentPollici(50)
            .AllineamentoF = AllineamentoNumeri
            .DisegnaRettangolo = False
        End With
        IndiceDatiStampa += 1


        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiStupendioMaturatoQ_P01"
            .Testo = Etistipmat01.Text
            .PosiX = ColonnaAnzianità
            .PosiY = PosiYC
        End With


        IndiceDatiStampa += 1

        ' Operator symbols are 5 wide, centered and unboxed, so an operator at offset 85 ends
        ' where the operand at 90 begins.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "Segno meno_01"
            .Testo = "-"
            .PosiX = ColonnaSimboli + TrasformainCentPollici(85)
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(5)
            .Larghezza = TrasformainCentPollici(5)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Center
        End With

        IndiceDatiStampa += 1

        ' Second operand. Its Nome repeats the one at 436 and is used a third time at 568.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiStipendioInizialeQ_P"
            .Testo = EtistipIn01.Text
            .PosiX = ColonnaSimboli + TrasformainCentPollici(90)
            .PosiY = PosiYC
        End With

        IndiceDatiStampa += 1

        With DatiStampa(IndiceDatiStampa)
            .Nome = "Segno uguale_01"
            .Testo = "="
            .PosiX = ColonnaSimboli + TrasformainCentPollici(110)
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(5)
            .Larghezza = TrasformainCentPollici(5)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Center
        End With

        IndiceDatiStampa += 1

        ' The result EtiDiffStip is shown again as an operand on the ad personam row below, so
        ' both rows print the same text.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiDifferenza importiQ_P"
            .Testo = EtiDiffStip.Text
            .PosiX = ColonnaSimboli + TrasformainCentPollici(115)
            .PosiY = PosiYC
        End With

        PosiYC = PosiYC + AltezzaRiga
        IndiceDatiStampa += 1

        ' Row for the starting salary in the new job, copied from EtiStipInNuovo.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "StipendioInizialeQ_A"
            .Testo = "Stipendio iniziale qualifica acquisita"
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(65)
            .Larghezza = TrasformainCentPollici(65)
            .DisegnaRettangolo = False
            .AllineamentoF = AllineamentoNumeri
        End With
        IndiceDatiStampa += 1
        With DatiStampa(IndiceDatiStampa)

            .Nome = "EtiStipendioInizialeQ_A"
            .Testo = EtiStipInNuovo.Text
            .PosiX = ColonnaAnzianità
            .PosiY = PosiYC
        End With


        PosiYC = PosiYC + AltezzaRiga
        IndiceDatiStampa += 1

        ' Formula row printing EtiStipInNuovo01 + EtiDiffStip = EtiStipMatNuovo. Its first operand
        ' is at ColonnaAnzianità, like the other formula rows.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "Differenza importiQ_A"
            .Testo = "Stipendio  Ad Personam"
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(65)
            .Larghezza = TrasformainCentPollici(65)
            .DisegnaRettangolo = False
            .AllineamentoF = AllineamentoNumeri
        End With
        IndiceDatiStampa += 1

        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiEtiStipendioInizialeQ_A"
            .Testo = EtiStipInNuovo01.Text
            .PosiX = ColonnaAnzianità
            .PosiY = PosiYC
        End With

        IndiceDatiStampa += 1

        With DatiStampa(IndiceDatiStampa)
            .Nome = "Segno piu_01"
            .Testo = "+"
            .PosiX = ColonnaSimboli + TrasformainCentPollici(85)
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(5)
            .Larghezza = TrasformainCentPollici(5)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Center
        End With

        IndiceDatiStampa += 1

        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiStipendioInizialeQ_P"
            .Testo = EtiDiffStip.Text
            .PosiX = ColonnaSimboli + TrasformainCentPollici(90)
            .PosiY = PosiYC
        End With
        IndiceDatiStampa += 1

        With DatiStampa(IndiceDatiStampa)
            .Nome = "Segno uguale_01"
            .Testo = "="
            .PosiX = ColonnaSimboli + TrasformainCentPollici(110)
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(5)
            .Larghezza = TrasformainCentPollici(5)
            .AllineamentoF = StringAlignment.Center
            .DisegnaRettangolo = False
        End With

        IndiceDatiStampa += 1

        ' The result of this row is at offset 125, not the 115 used by the other formula rows.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiStipendioAdPersonamQ_A"
            .Testo = EtiStipMatNuovo.Text
            .PosiX = ColonnaSimboli + TrasformainCentPollici(125)
            .PosiY = PosiYC
        End With

        IndiceDatiStampa += 1
        PosiYC = PosiYC + AltezzaRiga * 1.5

        ' Separator before the ad personam block, identical to the one at 351.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "Linea"
            .Testo = ""
            .PosiX = PosiXO
            .PosiY = PosiYC
            .RapportoAltezzaRiga = -1
            .LarghezzaF = TrasformainCentPollici(60)
            .Larghezza = BaseStampa
        End With

        IndiceDatiStampa += 1
        PosiYC = PosiYC + AltezzaRiga
        ' Bold heading; Larghezza 68 is wider than its LarghezzaF of 65.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiCalcolo"
            .Testo = "Calcolo importo ad personam"
            .Font = Grassetto
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(65)
            .Larghezza = TrasformainCentPollici(68)
            .AllineamentoF = AllineamentoNumeri
            .DisegnaRettangolo = False
        End With


        IndiceDatiStampa += 1
        PosiYC = PosiYC + AltezzaRiga * 1.5
        ' Row for the assigned class; its value at 637 has the same narrowed text area as the
        ' class at 391.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "ClasseAssegnata"
            .Testo = "Classe Assegnanta "
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(50)
            .Larghezza = TrasformainCentPollici(50)
            .AllineamentoF = AllineamentoNumeri
            .DisegnaRettangolo = False
        End With
        IndiceDatiStampa += 1

        With DatiStampa(IndiceDatiStampa)

            .Nome = "EticlasseAssegnata"
            .Testo = EtiClasseAssegnata.Text
            .PosiX = ColonnaAnzianità
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(8)
        End With


        IndiceDatiStampa += 1
        PosiYC = PosiYC + AltezzaRiga

        With DatiStampa(IndiceDatiStampa)
            .Nome = "StipendioClasseQ_P"
            .Testo = "Stipendio classe assegnata"
            .PosiX = ColonnaSimboli
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(65)
            .Larghezza = TrasformainCentPollici(65)
            .DisegnaRettangolo = False
            .AllineamentoF = AllineamentoNumeri
            .DisegnaRettangolo = False
        End With
        IndiceDatiStampa += 1

        ' EtiStipInf is printed here as the salary of the assigned class, and again as the
        ' subtracted operand on the next row.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiStipendioClasseAssegantaQ_A"
            .Testo = EtiStipInf.Text
            .PosiX = ColonnaAnzianità
            .PosiY = PosiYC
        End With

        PosiYC = PosiYC + AltezzaRiga
        IndiceDatiStampa += 1

        ' Formula row printing EtiStipMatNuovo - EtiStipInf = EtiAdPersonam. With labels holding
        ' 1500 and 1400, it reads 1500 - 1400 = followed by the EtiAdPersonam text; no subtraction
        ' is done here.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "CalcoloAdPersonam"
            .Testo = "Calcolo Importo ad personam"
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(50)
            .Larghezza = TrasformainCentPollici(50)
            .AllineamentoF = AllineamentoNumeri
            .DisegnaRettangolo = False
        End With
        IndiceDatiStampa += 1
        With DatiStampa(IndiceDatiStampa)

            .Nome = "EtiStipendioMaturatoQ_A"
            .Testo = EtiStipMatNuovo.Text
            .PosiX = ColonnaAnzianità
            .PosiY = PosiYC
        End With


        IndiceDatiStampa += 1

        With DatiStampa(IndiceDatiStampa)
            .Nome = "SegnoMeno_01"
            .Testo = "-"
            .PosiX = ColonnaSimboli + TrasformainCentPollici(85)
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(5)
            .Larghezza = TrasformainCentPollici(5)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Center
        End With

        IndiceDatiStampa += 1

        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiStipendioClasseSuccessivaQ_A"
            .Testo = EtiStipInf.Text
            .PosiX = ColonnaSimboli + TrasformainCentPollici(90)
            .PosiY = PosiYC
        End With

        IndiceDatiStampa += 1

        With DatiStampa(IndiceDatiStampa)
            .Nome = "SegnoUguale_01"
            .Testo = "="
            .PosiX = ColonnaSimboli + TrasformainCentPollici(110)
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(5)
            .Larghezza = TrasformainCentPollici(5)
            .AllineamentoF = StringAlignment.Center
            .DisegnaRettangolo = False
        End With
        IndiceDatiStampa += 1

        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiAdPersonamQ_A"
            .Testo = EtiAdPersonam.Text
            .PosiX = ColonnaSimboli + TrasformainCentPollici(115)
            .PosiY = PosiYC
        End With

        IndiceDatiStampa += 1
        PosiYC = PosiYC + AltezzaRiga * 1.5

        ' Separator before the new seniority block.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "Linea"
            .Testo = ""
            .PosiX = PosiXO
            .PosiY = PosiYC
            .RapportoAltezzaRiga = -1
            .LarghezzaF = TrasformainCentPollici(60)
            .Larghezza = BaseStampa
        End With

        IndiceDatiStampa += 1
        PosiYC = PosiYC + AltezzaRiga
        ' Bold heading of the new seniority block, left-aligned through AllineamentoNumeri.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "CalcoloAnzianità"
            .Testo = "Calcolo Nuova Anzianità"
            .Font = Grassetto
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(50)
            .Larghezza = TrasformainCentPollici(50)
            .AllineamentoF = AllineamentoNumeri
            .DisegnaRettangolo = False
        End With

        IndiceDatiStampa += 1
        PosiYC = PosiYC + AltezzaRiga * 1.5
        With DatiStampa(IndiceDatiStampa)
            .Nome = "ClasseSuccessiva"
            .Testo = "Classe Successiva  "
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(50)
            .Larghezza = TrasformainCentPollici(50)
            .AllineamentoF = AllineamentoNumeri
            .DisegnaRettangolo = False
        End With
        IndiceDatiStampa += 1

        ' Next class from EtiClassesuccessiva. Nome repeats the one at 637 even though the text
        ' differs.
        With DatiStampa(IndiceDatiStampa)

            .Nome = "EticlasseAssegnata"
            .Testo = EtiClassesuccessiva.Text
            .PosiX = ColonnaAnzianità
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(8)
        End With


        IndiceDatiStampa += 1
        PosiYC = PosiYC + AltezzaRiga

        With DatiStampa(IndiceDatiStampa)

            .Nome = "StupendioClasseSuccessiva Q_A"
            .Testo = "Stipendio classe cuccessiva"
            .PosiX = ColonnaSimboli
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(65)
            .Larghezza = TrasformainCentPollici(65)
            .DisegnaRettangolo = False
            .AllineamentoF = AllineamentoNumeri
            .DisegnaRettangolo = False
        End With


        IndiceDatiStampa += 1

        ' EtiStipSup appears here as the next class's salary and again as the first operand of the
        ' next row.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiStipendioClasseSuccessivaQ_A"
            .Testo = EtiStipSup.Text
            .PosiX = ColonnaAnzianità
            .PosiY = PosiYC
        End With

        PosiYC = PosiYC + AltezzaRiga
        IndiceDatiStampa += 1
        With DatiStampa(IndiceDatiStampa)

            ' Formula row printing EtiStipSup - EtiStipInf = EtiDifStipClassi, at the same
            ' operator offsets as the salary rows.
            .Nome = "DifferenzaStipendo Q_A"
            .Testo = "Diff. stip. classe successiva e assegnata"
            .PosiX = ColonnaSimboli
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(65)
            .Larghezza = TrasformainCentPollici(65)
            .DisegnaRettangolo = False
            .AllineamentoF = AllineamentoNumeri
            .DisegnaRettangolo = False
        End With


        IndiceDatiStampa += 1

        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiStipendioClasseSuccessivaQ_A"
            .Testo = EtiStipSup.Text
            .PosiX = ColonnaAnzianità
            .PosiY = PosiYC
        End With


        IndiceDatiStampa += 1

        With DatiStampa(IndiceDatiStampa)
            .Nome = "SegnoMeno_01"
            .Testo = "-"
            .PosiX = ColonnaSimboli + TrasformainCentPollici(85)
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(5)
            .Larghezza = TrasformainCentPollici(5)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Center
        End With

        IndiceDatiStampa += 1

        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiStipendioClasseSuccessivaQ_A"
            .Testo = EtiStipInf.Text
            .PosiX = ColonnaSimboli + TrasformainCentPollici(90)
            .PosiY = PosiYC
        End With

        IndiceDatiStampa += 1

        With DatiStampa(IndiceDatiStampa)
            .Nome = "SegnoUguale_01"
            .Testo = "="
            .PosiX = ColonnaSimboli + TrasformainCentPollici(110)
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(5)
            .Larghezza = TrasformainCentPollici(5)
            .AllineamentoF = StringAlignment.Center
            .DisegnaRettangolo = False
        End With
        IndiceDatiStampa += 1

        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiAdPersonamQ_A"
            .Testo = EtiDifStipClassi.Text
            .PosiX = ColonnaSimboli + TrasformainCentPollici(115)
            .PosiY = PosiYC
        End With


        PosiYC = PosiYC + AltezzaRiga
        IndiceDatiStampa += 1
        ' Label and value for the total days between the two classes, from EtiGiorniTotaliClasse.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "GiorniNellaClasseQ_A"
            .Testo = "Giorni totali tra le due classi"
            .PosiX = ColonnaSimboli
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(65)
            .Larghezza = TrasformainCentPollici(65)
            .DisegnaRettangolo = False
            .AllineamentoF = AllineamentoNumeri
            .DisegnaRettangolo = False
        End With


        IndiceDatiStampa += 1

        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiStipendioClasseSuccessivaQ_A"
            .Testo = EtiGiorniTotaliClasse.Text
            .PosiX = ColonnaAnzianità
            .PosiY = PosiYC
        End With

        PosiYC = PosiYC + AltezzaRiga
        IndiceDatiStampa += 1

        ' Formula row with two operators: EtiAdPersonam * EtiGiorniTotaliClasse / EtiDifStipClassi
        ' = EtigiorniTotalimaturati. The extra operand pushes "=" to offset 135 and the result to
        ' 140. With labels holding 100, 730 and 400, the row reads 100 * 730 / 400 = followed by
        ' the EtigiorniTotalimaturati text; the division itself is not done here.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "Calcolo Giorni MaturatiQ_A"
            .Testo = "Calcolo giorni maturati nella classe"
            .PosiX = ColonnaSimboli
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(65)
            .Larghezza = TrasformainCentPollici(65)
            .DisegnaRettangolo = False
            .AllineamentoF = AllineamentoNumeri
            .DisegnaRettangolo = False
        End With

        IndiceDatiStampa += 1
        With DatiStampa(IndiceDatiStampa)
            .Nome = "ImportoadpersonamQ_A"
            .Testo = EtiAdPersonam.Text
            .PosiX = ColonnaAnzianità
            .PosiY = PosiYC
        End With
        IndiceDatiStampa += 1

        ' Testo is "*", though Nome repeats the one used for the minus entries; the symbol on the
        ' page is given by Testo.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "SegnoMeno_01"
            .Testo = "*"
            .PosiX = ColonnaSimboli + TrasformainCentPollici(85)
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(5)
            .Larghezza = TrasformainCentPollici(5)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Center
        End With

        IndiceDatiStampa += 1

        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtigiorniclasseQ_A"
            .Testo = EtiGiorniTotaliClasse.Text
            .PosiX = ColonnaSimboli + TrasformainCentPollici(90)
            .PosiY = PosiYC
        End With

        IndiceDatiStampa += 1

        ' Division symbol at offset 110, where the single-operator rows put "=".
        With DatiStampa(IndiceDatiStampa)
            .Nome = "SegnoMeno_01"
            .Testo = "/"
            .PosiX = ColonnaSimboli + TrasformainCentPollici(110)
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(5)
            .Larghezza = TrasformainCentPollici(5)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Center
        End With
        IndiceDatiStampa += 1

        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiDifferanzaStipendiQ_A"
            .Testo = EtiDifStipClassi.Text
            .PosiX = ColonnaSimboli + TrasformainCentPollici(115)
            .PosiY = PosiYC
        End With

        IndiceDatiStampa += 1
        With DatiStampa(IndiceDatiStampa)
            .Nome = "SegnoUguale_01"
            .Testo = "="
            .PosiX = ColonnaSimboli + TrasformainCentPollici(135)
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(5)
            .Larghezza = TrasformainCentPollici(5)
            .AllineamentoF = StringAlignment.Center
            .DisegnaRettangolo = False
        End With

        IndiceDatiStampa += 1
        With DatiStampa(IndiceDatiStampa)

            .Nome = "EtiGiorniMaturatiQ_A"
            .Testo = EtigiorniTotalimaturati.Text
            .PosiX = ColonnaSimboli + TrasformainCentPollici(140)
            .PosiY = PosiYC
        End With

        PosiYC = PosiYC + AltezzaRiga * 1.5
        IndiceDatiStampa += 1

        ' This row interleaves labels and values instead of using the header grid. The label text
        ' ends with spaced padding and the word Anni. The years value is at ColonnaAnzianità, the
        ' Mesi label at plus 15 and its value at plus 25, the Giorni label at plus 37 and its
        ' value at plus 50.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "Divisioe dei giorniQ_A"
            .Testo = "Che corrispondo a:                         Anni"
            .PosiX = ColonnaSimboli
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(65)
            .Larghezza = TrasformainCentPollici(65)
            .DisegnaRettangolo = False
            .AllineamentoF = AllineamentoNumeri
            .DisegnaRettangolo = False
        End With

        IndiceDatiStampa += 1
        ' The years value sets no alignment, so it stays right-aligned and boxed at width 10.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiAnniNellaClasseQ_A"
            .Testo = EtiAnniMaturati.Text
            .LarghezzaF = TrasformainCentPollici(10)
            .Larghezza = TrasformainCentPollici(10)
            .PosiX = ColonnaAnzianità
            .PosiY = PosiYC
        End With

        IndiceDatiStampa += 1

        ' Center applies to the month and day labels and values on this row; the years value above
        ' was set before the switch.
        AllineamentoNumeri = StringAlignment.Center
        With DatiStampa(IndiceDatiStampa)
            .Nome = "MesiNellaClasse"
            .Testo = "Mesi"
            .PosiX = ColonnaAnzianità + TrasformainCentPollici(15)
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(10)
            .Larghezza = TrasformainCentPollici(10)
            .AllineamentoF = AllineamentoNumeri
            .DisegnaRettangolo = False
        End With

        IndiceDatiStampa += 1
        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiMesiNellaClasse"
            .Testo = EtiMesiMaturati.Text
            .PosiX = ColonnaAnzianità + TrasformainCentPollici(25)
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(10)
            .Larghezza = TrasformainCentPollici(10)
            .AllineamentoF = AllineamentoNumeri
        End With


        IndiceDatiStampa += 1

        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiGiorni"
            .Testo = "Giorni"
            .PosiX = ColonnaAnzianità + TrasformainCentPollici(37)
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(10)
            .Larghezza = TrasformainCentPollici(10)
            .AllineamentoF = AllineamentoNumeri
            .DisegnaRettangolo = False
        End With

        IndiceDatiStampa += 1
        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiGiorniNellaClasse"
            .Testo = EtiGiorniMaturati.Text
            .PosiX = ColonnaAnzianità + TrasformainCentPollici(50)
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(10)
            .Larghezza = TrasformainCentPollici(10)
            .AllineamentoF = AllineamentoNumeri
        End With

        IndiceDatiStampa += 1
        PosiYC = PosiYC + AltezzaRiga * 1.5

        ' Last separator, before the summary of the seniority gained in the new job.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "Linea"
            .Testo = ""
            .PosiX = PosiXO
            .PosiY = PosiYC
            .RapportoAltezzaRiga = -1
            .LarghezzaF = TrasformainCentPollici(60)
            .Larghezza = BaseStampa
        End With

        PosiYC = PosiYC + 1 * AltezzaRiga
        IndiceDatiStampa += 1

        ' Bold heading with explicit Near alignment; it does not depend on AllineamentoNumeri,
        ' which is switched back to Center next.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiAnzianitaMaturata"
            .Testo = "Anzianità maturata nella nuova mansione"
            .Font = Grassetto
            .PosiX = ColonnaSimboli
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(80)
            .Larghezza = TrasformainCentPollici(80)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Near
        End With

        AllineamentoNumeri = StringAlignment.Center

        PosiYC = PosiYC + AltezzaRiga * 2
        IndiceDatiStampa += 1
        ' Same Anni, Mesi, Giorni heading grid as at 180, reusing the same Nome values.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiAnni"
            .Testo = "Anni"
            .PosiX = ColonnaAnzianità
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(10)
            .Larghezza = TrasformainCentPollici(10)
            .AllineamentoF = AllineamentoNumeri
            .DisegnaRettangolo = False
        End With
        IndiceDatiStampa += 1
        AllineamentoNumeri = StringAlignment.Center

        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiMesi"
            .Testo = "Mesi"
            .PosiX = ColonnaAnzianità + TrasformainCentPollici(10)
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(10)
            .Larghezza = TrasformainCentPollici(10)
            .AllineamentoF = AllineamentoNumeri
            .DisegnaRettangolo = False
        End With
        IndiceDatiStampa += 1


        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiGiorni"
            .Testo = "Giorni"
            .PosiX = ColonnaAnzianità + TrasformainCentPollici(20)
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(10)
            .Larghezza = TrasformainCentPollici(10)
            .AllineamentoF = AllineamentoNumeri
            .DisegnaRettangolo = False
        End With
        ' As at 216, a 1.2-row step and labels return to Near.
        PosiYC = PosiYC + 1.2 * AltezzaRiga
        AllineamentoNumeri = StringAlignment.Near
        IndiceDatiStampa += 1

        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiAnniGiuridici"
            .Testo = "Anni relativi alla classe assegnata"
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(60)
            .Larghezza = TrasformainCentPollici(60)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Near
        End With
        IndiceDatiStampa += 1

        ' Years for the assigned class from EtiAnniAssegnati. The month and day cells of this row
        ' get empty text, but they keep their positions and default boxes.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "AnniGiuridici"
            .Testo = EtiAnniAssegnati.Text
            .PosiX = ColonnaAnzianità
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
        End With
        IndiceDatiStampa += 1
        With DatiStampa(IndiceDatiStampa)

            .Nome = "MesiGiuridici"
            .Testo = ""
            .PosiX = ColonnaAnzianità + TrasformainCentPollici(10)
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
        End With


        IndiceDatiStampa += 1
        With DatiStampa(IndiceDatiStampa)

            .Nome = "GiorniGiuridici"
            .Testo = ""
            .PosiX = ColonnaAnzianità + TrasformainCentPollici(20)
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
        End With
        PosiYC = PosiYC + AltezzaRiga

        IndiceDatiStampa += 1
        ' Row copying the EtiAnniMaturati01, EtiMesiMaturati01 and EtiGiorniMaturati01 labels into
        ' the three cells.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiAnniEconomici"
            .Testo = "Anni, mesi e giorni maturati nella classe"
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(60)
            .Larghezza = TrasformainCentPollici(60)
            .DisegnaRettangolo = False
            .AllineamentoF = AllineamentoNumeri
        End With

        IndiceDatiStampa += 1
        With DatiStampa(IndiceDatiStampa)

            .Nome = "AnniEconomici"
            .Testo = EtiAnniMaturati01.Text
            .PosiX = ColonnaAnzianità
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
        End With
        IndiceDatiStampa += 1
        With DatiStampa(IndiceDatiStampa)

            .Nome = "MesiEconomici"
            .Testo = EtiMesiMaturati01.Text
            .PosiX = ColonnaAnzianità + TrasformainCentPollici(10)
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
        End With
        IndiceDatiStampa += 1
        With DatiStampa(IndiceDatiStampa)

            .Nome = "GiorniEconomici"
            .Testo = EtiGiorniMaturati01.Text
            .PosiX = ColonnaAnzianità + TrasformainCentPollici(20)
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
        End With

        PosiYC = PosiYC + AltezzaRiga
        IndiceDatiStampa += 1
        ' Totals for the new job from EtiAnzAnni, EtiAnzMesi and EtiAnzGiorni. Some of these Nome
        ' values mention VecchiaMansione, but their text comes from the new totals.
        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiAnniTotali"
            .Testo = "Totale"
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(60)
            .Larghezza = TrasformainCentPollici(60)
            .AllineamentoF = AllineamentoNumeri
            .DisegnaRettangolo = False
        End With

        IndiceDatiStampa += 1
        With DatiStampa(IndiceDatiStampa)
            .Nome = "AnniTotaliNUovaMansione"
            .Testo = EtiAnzAnni.Text
            .PosiX = ColonnaAnzianità
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
        End With
        IndiceDatiStampa += 1
        With DatiStampa(IndiceDatiStampa)

            .Nome = "MesiTotaliVecchiaMansione"
            .Testo = EtiAnzMesi.Text
            .PosiX = ColonnaAnzianità + TrasformainCentPollici(10)
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
        End With
        IndiceDatiStampa += 1
        With DatiStampa(IndiceDatiStampa)

            .Nome = "GiorniTotaliNuovaMansione"
            .Testo = EtiAnzGiorni.Text
            .PosiX = ColonnaAnzianità + TrasformainCentPollici(20)
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
        End With

        IndiceDatiStampa += 1
        ' Final row: the next class-change date. The label is 40 wide, and the value from
        ' EtiDataProssimoCambio is centered and boxed at width 30; this is the highest index
        ' written, 103.
        PosiYC = PosiYC + AltezzaRiga * 1.5

        With DatiStampa(IndiceDatiStampa)
            .Nome = "DataCambio"
            .Testo = "Data Cambio classe successivo"
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(40)
            .Larghezza = TrasformainCentPollici(40)
            .AllineamentoF = StringAlignment.Near
            .DisegnaRettangolo = False
        End With
        IndiceDatiStampa += 1

        With DatiStampa(IndiceDatiStampa)
            .Nome = "EtiDataProssimocambio"
            .Testo = EtiDataProssimoCambio.Text
            .PosiX = ColonnaAnzianità
            .PosiY = PosiYC
            .LarghezzaF = TrasformainCentPollici(30)
            .Larghezza = TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Center
        End With
        ' No check is made before returning; True only means every entry up to 103 was reached
        ' without an exception.
        Return True
    End Function


End Class
