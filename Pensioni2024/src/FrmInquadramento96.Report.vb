' Fills a caller-supplied array of print entries with the layout of a report on the 1996
' classification: font, pens, position, widths, alignment and text for each cell. A first loop
' gives every entry from index 1 up to the array's upper bound the same defaults. The body then
' overwrites entries 1 to 62 in a fixed order, advancing an index counter and a vertical cursor as
' it goes. Captions are literal strings, while the figures are copied from the Text of the form's
' controls at call time, so the form must already show its computed values. Horizontal positions
' are offsets from the print sheet's left margin, and nothing is drawn here: the filled array is
' the whole result.
Imports System.Data.OleDb
Imports System.Math

Partial Public Class FrmInquadramento96
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' DatiStampa is passed ByVal, but that copies only the array reference, so every write below
    ''' lands in the caller's array. The array's upper bound must be at least 62, the last index
    ''' assigned. With a smaller array, the method throws IndexOutOfRangeException part way through,
    ''' after the earlier entries have already been overwritten. Index 0 is never touched. Entries
    ''' above 62 keep the loop's defaults, including their own index as text.
    ''' </summary>
    Friend Sub RptInquadro96(ByVal DatiStampa() As VbStampaFunzioni.TipoDatiStampa)
        ' The two fonts and the pen are created once per call and assigned by reference. Every
        ' entry holding NormFont therefore shares one Font object, and every entry holding MyPen
        ' shares one Pen.
        Dim NormFont As New Font("Arial", 9, FontStyle.Regular)
        Dim GrassFont As New Font("Arial", 9, FontStyle.Bold)
        Dim CorsFont As New Font("Arial", 9, FontStyle.Italic)
        Dim MyPen As New Pen(Color.Black, 0.05)
        Dim AltezzaRiga As Integer
        Dim LargPag As Integer
        Dim PosIniMarg As Point
        Dim PosFinMarg As Point
        Dim PosIniSX As Integer
        Dim PosIniOB1 As Integer
        Dim PosIniOB2 As Integer
        Dim PosIniOB21 As Integer
        Dim PosIniOB3 As Integer
        Dim PosIniOB4 As Integer
        Dim PosIniOB5 As Integer
        Dim PosIniOB6 As Integer
        Dim PosFinPag As Integer
        Dim Allineamento As StringAlignment
        Dim PosY As Integer
        Dim LenMaxDatiStampa As Integer
        Dim IndDato As Integer
        Dim X As Integer

        ' Every vertical step below is a multiple of the regular font's Height. Rows set in
        ' GrassFont advance by the same amount.
        AltezzaRiga = NormFont.Height
        ' LargPag is used only as the width of the three Linea entries, which span the whole print
        ' area.
        LargPag = FoglioStampa.BaseAreaStampa
        PosIniMarg = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        PosFinMarg.X = FoglioStampa.PosiXFIn
        PosFinMarg.Y = FoglioStampa.PosiYFin
        PosIniSX = FoglioStampa.PosiXIn
        ' PosIniOB1 is the anchor for nearly every PosiX below. Each column is written as
        ' PosIniOB1 plus an offset run through TrasformainCentPollici; only the Linea entries
        ' start at PosIniSX instead.
        PosIniOB1 = FoglioStampa.PosiXIn + TrasformainCentPollici(5)
        PosIniOB2 = FoglioStampa.PosiXIn + TrasformainCentPollici(25)
        PosIniOB3 = FoglioStampa.PosiXIn + TrasformainCentPollici(70)
        PosIniOB4 = FoglioStampa.PosiXIn + TrasformainCentPollici(100)
        PosIniOB5 = FoglioStampa.PosiXIn + TrasformainCentPollici(120)

        ' Count - 1 is the highest valid index. For example, an array declared as (62) has 63
        ' elements, which gives 62 here, exactly the entries this method fills.
        LenMaxDatiStampa = DatiStampa.Count - 1

        ' impostazione dei valori di default
        For IndDato = 1 To LenMaxDatiStampa
            ' These defaults hold for every property that a later With block does not set. That
            ' covers the pens, the brushes, RapportoAltezzaRiga, DisegnaRettangolo and, on most
            ' entries, Font. The default Testo is the entry's own index as a string.
            With DatiStampa(IndDato)
                .Font = NormFont
                .Coloretesto = Brushes.Black
                .PennaRettangolo = MyPen
                .PennaTesto = MyPen
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 1
                .Larghezza = TrasformainCentPollici(10)
                .LarghezzaF = TrasformainCentPollici(9)
                .AllineamentoF = StringAlignment.Far
                .Testo = IndDato.ToString
            End With

        Next

        ' The first row sits below the top margin by TrasformainCentPollici(20) plus 155. The 155
        ' is added after the conversion, so it is in the sheet's own units and is not scaled.
        PosY = PosIniMarg.Y + TrasformainCentPollici(20) + 155

        IndDato = 1
        ' Entry 1 is a bold heading with no rectangle. It sets no AllineamentoF, so it keeps the
        ' default Far alignment. Its width of 55 ends at offset 55, before the Anni column begins
        ' at 60.
        With DatiStampa(IndDato)
            .Nome = "EtiAnzianita"
            .Testo = "Anzianità posseduta al 31.12.1995"
            .Font = GrassFont
            .PosiX = PosIniOB1
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(55)
            .Larghezza = TrasformainCentPollici(55)
            .DisegnaRettangolo = False
        End With
        ' Center is used by the Anni and Mesi headers and by the first row label (entry 4). The
        ' variable switches to Far before the first value cells.
        Allineamento = StringAlignment.Center

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "EtiAnni"
            .Testo = "Anni"
            ' The Anni column spans offsets 60 to 70 and Mesi spans 70 to 80. The two abut, and
            ' every year and month value below reuses these two offsets.
            .PosiX = PosIniOB1 + TrasformainCentPollici(60)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(10)
            .Larghezza = TrasformainCentPollici(10)
            .AllineamentoF = Allineamento
        End With

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "EtiMesi"
            .Testo = "Mesi"
            .PosiX = PosIniOB1 + TrasformainCentPollici(70)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(10)
            .Larghezza = TrasformainCentPollici(10)
            .AllineamentoF = Allineamento
        End With

        ' AltezzaRiga * 1.2 is a Double, so the sum is rounded back to Integer on assignment. For
        ' example, with a row height of 14 the step is 16.8, so PosY advances by 17.
        PosY = PosY + AltezzaRiga * 1.2

        IndDato = IndDato + 1
        ' The row label spans offsets 0 to 60 and ends exactly where the Anni column starts. It is
        ' centered because Allineamento still holds Center.
        With DatiStampa(IndDato)
            .Nome = "EtiAnniGiuridici"
            .Testo = "Utile ai fini giuridici ed economici"
            .PosiX = PosIniOB1
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(60)
            .Larghezza = TrasformainCentPollici(60)
            .AllineamentoF = Allineamento
        End With
        Allineamento = StringAlignment.Far

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "AnniGiuridici"
            ' The value is the control's Text exactly as shown on the form. An empty box prints
            ' empty, and no number formatting is applied here.
            .Testo = TxtAnniGiuridici.Text
            .PosiX = PosIniOB1 + TrasformainCentPollici(60)
            .PosiY = PosY
            ' Each numeric cell has LarghezzaF 8 inside a Larghezza of 10 and is right-aligned.
            ' The same pattern repeats for the other value pairs in this section.
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
            .AllineamentoF = Allineamento
        End With

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "MesiGiuridici"
            .Testo = TxtMesiGiuridici.Text
            .PosiX = PosIniOB1 + TrasformainCentPollici(70)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
            .AllineamentoF = Allineamento
        End With
        Allineamento = StringAlignment.Far

        ' Rows inside a block advance by exactly one row height, so no rounding happens here.
        PosY = PosY + AltezzaRiga

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "EtiAnniEconomici"
            .Testo = "Utile ai soli fini economici"
            .PosiX = PosIniOB1
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(60)
            .Larghezza = TrasformainCentPollici(60)
            ' This label and the later row labels set Near explicitly, so they are left-aligned
            ' rather than centered like entry 4.
            .AllineamentoF = StringAlignment.Near
        End With

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "AnniEconomici"
            .Testo = TxtAnniEconomici.Text
            .PosiX = PosIniOB1 + TrasformainCentPollici(60)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
            .AllineamentoF = Allineamento
        End With

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "MesiEconomici"
            .Testo = TxtMesiEconomici.Text
            .PosiX = PosIniOB1 + TrasformainCentPollici(70)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
            .AllineamentoF = Allineamento
        End With
        Allineamento = StringAlignment.Far

        PosY = PosY + AltezzaRiga

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "EtiComplessiva"
            .Testo = "Complessiva"
            .PosiX = PosIniOB1
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(60)
            .Larghezza = TrasformainCentPollici(60)
            .AllineamentoF = StringAlignment.Near
        End With

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "EtiAnniComplessiva"
            ' The total years come from EtiAnniComplessivi and are not summed here from the two
            ' rows above. Whatever the form computed is what gets printed.
            .Testo = EtiAnniComplessivi.Text
            .PosiX = PosIniOB1 + TrasformainCentPollici(60)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
            .AllineamentoF = Allineamento
        End With

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "MesiComplessivi"
            .Testo = EtiMesiComplessivi.Text
            .PosiX = PosIniOB1 + TrasformainCentPollici(70)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
            .AllineamentoF = Allineamento
        End With

        ' A two-row gap separates the seniority block from the salary position row.
        PosY = PosY + AltezzaRiga * 2

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "EtiPosizioneStip"
            .Testo = "Posizione Stipendiale"
            .PosiX = PosIniOB1
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(60)
            .Larghezza = TrasformainCentPollici(60)
            .AllineamentoF = StringAlignment.Near
        End With

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "classe95"
            ' The class and the position reuse the Anni and Mesi offsets of 60 and 70, so they
            ' line up under the seniority figures.
            .Testo = EtiClasse95.Text
            .PosiX = PosIniOB1 + TrasformainCentPollici(60)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
            .AllineamentoF = Allineamento
        End With

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "Posiz95"
            .Testo = EtiPosiz95.Text
            .PosiX = PosIniOB1 + TrasformainCentPollici(70)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
            .AllineamentoF = Allineamento
        End With
        IndDato = IndDato + 1
        PosY = PosY + AltezzaRiga * 2

        ' Entry 16 has empty text and RapportoAltezzaRiga -1 instead of the default 1. It starts
        ' at the left margin and is as wide as the full print area, not anchored at PosIniOB1.
        ' Entries 48 and 62 repeat this pattern with the same Nome, so Nome does not identify an
        ' entry uniquely.
        With DatiStampa(IndDato)
            .Nome = "Linea"
            .Testo = ""
            .PosiX = PosIniSX
            .PosiY = PosY
            .RapportoAltezzaRiga = -1
            .LarghezzaF = TrasformainCentPollici(60)
            .Larghezza = LargPag
        End With

        IndDato = IndDato + 1
        PosY = PosY + AltezzaRiga * 2

        ' This is a bold section heading with no rectangle, like entry 1.
        With DatiStampa(IndDato)
            .Nome = "EtiCalcolo"
            .Testo = "Calcolo"
            .Font = GrassFont
            .PosiX = PosIniOB1
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(60)
            .Larghezza = TrasformainCentPollici(60)
            .AllineamentoF = StringAlignment.Near
            .DisegnaRettangolo = False
        End With
        PosY = PosY + AltezzaRiga * 1

        IndDato = IndDato + 1
        ' The calculation table has five header columns, each 30 wide, at offsets 30, 60, 90, 120
        ' and 150, so each column ends where the next begins. Stipendio spans 30 to 60 and Mensile
        ' spans 150 to 180, while offsets 0 to 30 hold the row captions.
        With DatiStampa(IndDato)
            .Nome = "EtiStipendio"
            .Testo = "Stipendio"
            .PosiX = PosIniOB1 + TrasformainCentPollici(30)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(30)
            .Larghezza = TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Center
        End With

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "EtiIndFunzione"
            .Testo = "Ind. Funzione"
            .PosiX = PosIniOB1 + TrasformainCentPollici(60)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(30)
            .Larghezza = TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Center
        End With

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "EtiAumento95"
            .Testo = "Aumento 95"
            .PosiX = PosIniOB1 + TrasformainCentPollici(90)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(30)
            .Larghezza = TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Center
        End With

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "EtiTotale"
            .Testo = "Totale"
            .PosiX = PosIniOB1 + TrasformainCentPollici(120)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(30)
            .Larghezza = TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Center
        End With

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "EtiMensile"
            .Testo = "Mensile"
            .PosiX = PosIniOB1 + TrasformainCentPollici(150)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(30)
            .Larghezza = TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Center
        End With

        PosY = PosY + AltezzaRiga

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "EtiFine95"
            .Testo = "Fine 95"
            ' The Fine 95 row fills the first four value columns (entries 24 to 27) and has no
            ' Mensile cell.
            .PosiX = PosIniOB1
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(30)
            .Larghezza = TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Near
        End With

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "EtiStip95"
            ' Amount cells use LarghezzaF 25 inside a 30-wide box, right-aligned, so the figures
            ' line up on the right of each column.
            .Testo = EtiStip95.Text
            .PosiX = PosIniOB1 + TrasformainCentPollici(30)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(25)
            .Larghezza = TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Far
        End With
        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "Funz95"
            .Testo = EtiFunz95.Text
            .PosiX = PosIniOB1 + TrasformainCentPollici(60)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(25)
            .Larghezza = TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Far
        End With

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "EtiAumeni95"
            .Testo = EtiAumeni95.Text
            .PosiX = PosIniOB1 + TrasformainCentPollici(90)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(25)
            .Larghezza = TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Far
        End With

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "EtistipTot95"
            .Testo = EtistipTot95.Text
            .PosiX = PosIniOB1 + TrasformainCentPollici(120)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(25)
            .Larghezza = TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Far
        End With

        PosY = PosY + AltezzaRiga

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "EtiInizio96"
            .Testo = "Inizio 96"
            ' The Inizio 96 row has only three entries: its caption, Stipendio at offset 30 and
            ' Totale at offset 120. The Ind. Funzione and Aumento 95 columns are left without
            ' cells on this row.
            .PosiX = PosIniOB1
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(25)
            .Larghezza = TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Near
        End With
        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "Stip96"
            .Testo = EtiStip96.Text
            .PosiX = PosIniOB1 + TrasformainCentPollici(30)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(25)
            .Larghezza = TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Far
        End With
        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "stipTot96"
            .Testo = EtistipTot96.Text
            .PosiX = PosIniOB1 + TrasformainCentPollici(120)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(25)
            .Larghezza = TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Far
        End With
        PosY = PosY + AltezzaRiga

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            ' The Ad Personam row fills only Totale (offset 120) and Mensile (offset 150).
            .Nome = "Adpersonam"
            .Testo = "Ad Personam"
            .PosiX = PosIniOB1
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(25)
            .Larghezza = TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Near
        End With
        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "Adpersona"
            .Testo = EtiAdpersona.Text
            .PosiX = PosIniOB1 + TrasformainCentPollici(120)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(25)
            .Larghezza = TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Far
        End With
        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "AdpersonaMensile"
            .Testo = EtiAdpersonaMensile.Text
            .PosiX = PosIniOB1 + TrasformainCentPollici(150)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(25)
            .Larghezza = TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Far
        End With

        ' A two-row gap separates the rateo rows from the salary rows.
        PosY = PosY + AltezzaRiga * 2

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "RateoLuglio96"
            .Testo = "Rateo Luglio 96"
            .PosiX = PosIniOB1
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(30)
            .Larghezza = TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Near
        End With
        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "EtiIncremento96"
            .Testo = EtiIncremento96.Text
            ' The rateo rows use their own grid. The amount sits at 30 to 60, the months at 60 to
            ' 72, the formula caption at 72 to 108 and the total months at 108 to 120. The rateo
            ' and its monthly figure then return to the shared Totale and Mensile offsets of 120
            ' and 150.
            .PosiX = PosIniOB1 + TrasformainCentPollici(30)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(25)
            .Larghezza = TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Far
        End With

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "EtiMesiMaturati96"
            .Testo = EtiMesiMaturati96.Text
            .PosiX = PosIniOB1 + TrasformainCentPollici(60)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(10)
            .Larghezza = TrasformainCentPollici(12)
            .AllineamentoF = StringAlignment.Far
        End With
        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "EtiCalcolo96"
            ' This formula caption is a fixed literal printed as is; nothing here computes with
            ' it. The figures in the neighbouring cells come from the form's controls.
            .Testo = "2*0,75 / 18"
            .PosiX = PosIniOB1 + TrasformainCentPollici(72)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(36)
            .Larghezza = TrasformainCentPollici(36)
            .AllineamentoF = StringAlignment.Center
        End With

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "EtiMesiComplessivi96"
            .Testo = EtiMesiComplessivi96.Text
            .PosiX = PosIniOB1 + TrasformainCentPollici(108)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(10)
            .Larghezza = TrasformainCentPollici(12)
            .AllineamentoF = StringAlignment.Far
        End With
        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "EtiRateo96"
            .Testo = EtiRateo96.Text
            .PosiX = PosIniOB1 + TrasformainCentPollici(120)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(25)
            .Larghezza = TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Far
        End With
        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "Rateo96Mensile"
            .Testo = EtiRateo96Mensile.Text
            .PosiX = PosIniOB1 + TrasformainCentPollici(150)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(25)
            .Larghezza = TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Far
        End With

        PosY = PosY + AltezzaRiga
        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            ' The January 97 row mirrors the July 96 row at the same offsets. Only its captions
            ' and source controls differ.
            .Nome = "Rateogennaio1997"
            .Testo = "Rateo Gennaio 97"
            .PosiX = PosIniOB1
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(30)
            .Larghezza = TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Near
        End With
        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "EtiIncremento97"
            .Testo = EtiIncremento97.Text
            .PosiX = PosIniOB1 + TrasformainCentPollici(30)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(25)
            .Larghezza = TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Far
        End With

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "EtiMesiMaturati97"
            .Testo = EtiMesiMaturati97.Text
            .PosiX = PosIniOB1 + TrasformainCentPollici(60)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(10)
            .Larghezza = TrasformainCentPollici(12)
            .AllineamentoF = StringAlignment.Far
        End With
        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "EtiCalcolo97"
            .Testo = "2*0,75 / 12"
            .PosiX = PosIniOB1 + TrasformainCentPollici(72)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(36)
            .Larghezza = TrasformainCentPollici(36)
            .AllineamentoF = StringAlignment.Center
        End With

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "EtiMesiComplessivi97"
            .Testo = EtiMesiComplessivi97.Text
            .PosiX = PosIniOB1 + TrasformainCentPollici(108)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(10)
            .Larghezza = TrasformainCentPollici(12)
            .AllineamentoF = StringAlignment.Far
        End With
        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "EtiRateo97"
            .Testo = EtiRateo97.Text
            .PosiX = PosIniOB1 + TrasformainCentPollici(120)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(25)
            .Larghezza = TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Far
        End With
        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "Rateo97Mensile"
            .Testo = EtiRateo97Mensile.Text
            .PosiX = PosIniOB1 + TrasformainCentPollici(150)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(25)
            .Larghezza = TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Far
        End With

        ' Entry 48 is the second full-width separator, built exactly like entry 16.
        IndDato = IndDato + 1
        PosY = PosY + AltezzaRiga * 2

        With DatiStampa(IndDato)
            .Nome = "Linea"
            .Testo = ""
            .PosiX = PosIniSX
            .PosiY = PosY
            .RapportoAltezzaRiga = -1
            .LarghezzaF = TrasformainCentPollici(60)
            .Larghezza = LargPag
        End With

        IndDato = IndDato + 1
        PosY = PosY + AltezzaRiga * 2

        ' This is a bold heading with no rectangle that opens the class assignment section.
        With DatiStampa(IndDato)
            .Nome = "AssegnazioneClasse"
            .Testo = "Assegnazione classe inizio 96"
            .Font = GrassFont
            .PosiX = PosIniOB1
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(50)
            .Larghezza = TrasformainCentPollici(50)
            .AllineamentoF = StringAlignment.Near
            .DisegnaRettangolo = False
        End With

        IndDato = IndDato + 1
        PosY = PosY + AltezzaRiga * 2

        ' The label spans offsets 0 to 50, and the class value sits in a centered 10-wide cell
        ' from 50 to 60. The next-class row uses the same layout.
        With DatiStampa(IndDato)
            .Nome = "ClasseAssegnata"
            .Testo = "Classe assegnata inizio 96"
            .PosiX = PosIniOB1
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(50)
            .Larghezza = TrasformainCentPollici(50)
            .AllineamentoF = StringAlignment.Near
        End With
        IndDato = IndDato + 1

        With DatiStampa(IndDato)
            .Nome = "Eticlasse96"
            .Testo = Eticlasse96.Text
            .PosiX = PosIniOB1 + TrasformainCentPollici(50)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(10)
            .Larghezza = TrasformainCentPollici(10)
            .AllineamentoF = StringAlignment.Center
        End With

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "AnniMaturati"
            .Testo = "Anni maturati nella calsse"
            ' The right-hand block puts a 50-wide label at offset 120 and its value at 170 to 180.
            ' That right edge matches the Mensile column above (150 + 30).
            .PosiX = PosIniOB1 + TrasformainCentPollici(120)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(50)
            .Larghezza = TrasformainCentPollici(50)
            .AllineamentoF = StringAlignment.Near

        End With

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "anninellaclasse"
            .Testo = EtiAnniNellaClasse.Text
            .PosiX = PosIniOB1 + TrasformainCentPollici(170)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(9)
            .Larghezza = TrasformainCentPollici(10)
            .AllineamentoF = StringAlignment.Far
        End With
        ' The missing-years pair moves down one row but keeps the right-hand offsets, so it sits
        ' under the years-matured pair.
        PosY = PosY + AltezzaRiga

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "AnniMancanti"
            .Testo = "Anni mancanti per cambio classe"
            .PosiX = PosIniOB1 + TrasformainCentPollici(120)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(50)
            .Larghezza = TrasformainCentPollici(50)
            .AllineamentoF = StringAlignment.Near
        End With
        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "Etiannimancanti"
            .Testo = Etiannimancanti.Text
            .PosiX = PosIniOB1 + TrasformainCentPollici(170)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(9)
            .Larghezza = TrasformainCentPollici(10)
            .AllineamentoF = StringAlignment.Far
        End With

        IndDato = IndDato + 1
        PosY = PosY + AltezzaRiga

        With DatiStampa(IndDato)
            .Nome = "ClasseSuccessiva"
            .Testo = "Classe successiva"
            .PosiX = PosIniOB1
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(50)
            .Larghezza = TrasformainCentPollici(50)
            .AllineamentoF = StringAlignment.Near
        End With
        ' Entry 57 holds the value for entry 56's caption and reuses the same Nome.
        IndDato = IndDato + 1

        With DatiStampa(IndDato)
            .Nome = "ClasseSuccessiva"
            .Testo = EtiClasseSuccessiva.Text
            .PosiX = PosIniOB1 + TrasformainCentPollici(50)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(10)
            .Larghezza = TrasformainCentPollici(10)
            .AllineamentoF = StringAlignment.Center
        End With
        ' The update-hours pair shares the row of Classe successiva and uses the right-hand
        ' offsets of 120 and 170.
        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "OreAggiornamento"
            .Testo = "Ore aggiornamento da fare"
            .PosiX = PosIniOB1 + TrasformainCentPollici(120)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(50)
            .Larghezza = TrasformainCentPollici(50)
            .AllineamentoF = StringAlignment.Near
        End With

        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "Etioreaggiornamento"
            .Testo = Etioreaggiornamento.Text
            .PosiX = PosIniOB1 + TrasformainCentPollici(170)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(9)
            .Larghezza = TrasformainCentPollici(10)
            .AllineamentoF = StringAlignment.Far
        End With

        ' A 1.5-row step can produce a half, which the Integer conversion rounds to even. For
        ' example, with a row height of 15 and PosY at 300, the sum is 322.5, which becomes 322.
        PosY = PosY + AltezzaRiga * 1.5
        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            .Nome = "DataCambio"
            .Testo = "Data Cambio"
            .PosiX = PosIniOB1
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(40)
            .Larghezza = TrasformainCentPollici(40)
            .AllineamentoF = StringAlignment.Near
        End With
        IndDato = IndDato + 1
        With DatiStampa(IndDato)
            ' The change date comes from Etiprossimocambio and is centered in a 30-wide cell right
            ' after its 40-wide caption.
            .Nome = "prossimocambio"
            .Testo = Etiprossimocambio.Text
            .PosiX = PosIniOB1 + TrasformainCentPollici(40)
            .PosiY = PosY
            .LarghezzaF = TrasformainCentPollici(30)
            .Larghezza = TrasformainCentPollici(30)
            .AllineamentoF = StringAlignment.Center
        End With


        ' Entry 62 is the last one filled, a final separator like entries 16 and 48. Setting
        ' DisegnaRettangolo to True here matches the default that entry already has.
        IndDato = IndDato + 1
        PosY = PosY + AltezzaRiga * 2

        With DatiStampa(IndDato)
            .Nome = "Linea"
            .Testo = ""
            .PosiX = PosIniSX
            .PosiY = PosY
            .RapportoAltezzaRiga = -1
            .LarghezzaF = TrasformainCentPollici(60)
            .Larghezza = LargPag
            .DisegnaRettangolo = True

        End With


    End Sub

End Class
