' Lays out and draws printed report pages with System.Drawing.Printing. DocumentoCampione holds
' the page settings that every TipoFoglioStampa measurement reads, while DocumentoStampa is the
' document that is previewed or printed and receives those same settings through
' DocumentoStampa_SettaPaginaStampa. Each printable item is a TipoDatiStampa record giving
' position, sizes, font, pens, brushes, alignment and a RapportoAltezzaRiga mode, and
' StampaTestoCor turns one record into a line, a frame, or filled and framed text on the page
' graphics. ImpostaDocumentoCampione must run before any layout code reads FoglioStampa. Some
' builders, such as RptInizioReport and StampaLinea, only fill records for the caller to draw,
' while StampaNotaBene and EldazaStampaFinePagina draw while they fill.
Imports System.IO
Imports System.Drawing.Printing
Module VbStampaFunzioni

    ''' <summary>
    ''' Every margin, size and limit in TipoFoglioStampa is read live from this document's
    ''' DefaultPageSettings, so changing its paper or margins moves every layout coordinate in this
    ''' module.
    ''' </summary>
    Public DocumentoCampione As New PrintDocument
    ''' <summary>
    ''' DocumentoStampa_SettaPaginaStampa gives it the same settings objects as DocumentoCampione,
    ''' StampaEtichette previews or prints it, and DocumentoStampa_FineStampa disposes it without
    ''' assigning a new document to the field.
    ''' </summary>
    Public DocumentoStampa As New PrintDocument

    ''' <summary>
    ''' Under Mono, libgdiplus loses on a printer page the text it clips to its layout rectangle
    ''' (the preview shows it), so there printed text is left unclipped; elsewhere nothing changes.
    ''' </summary>
    Friend ReadOnly FormatoTestoStampa As StringFormatFlags = If(Type.GetType("Mono.Runtime") Is Nothing, CType(0, StringFormatFlags), StringFormatFlags.NoClip)

    ''' <summary>
    ''' Sentinel date: StampaInizioReport prints the early-retirement date only when that date is
    ''' later than this value.
    ''' </summary>
    Friend DataErrata As DateTime = #1/1/1900#
    ''' <summary>
    ''' Converts between the mill and poll fields by a fixed factor of 2.539. In this module only
    ''' mill is filled, by StampaGriglia, which reads pp to place its vertical lines.
    ''' </summary>
    Friend Structure TipoTabulatore
        Dim mill As Integer
        Dim poll As Integer
        Friend Function mm() As Integer
            ' poll / 2.539 is a Double, and assigning it to the Integer result rounds to the
            ' nearest whole number (ties to even). For example, poll 100 gives 39.38, which
            ' becomes 39.
            mm = poll / 2.539
        End Function
        Friend Function pp() As Integer
            ' mill * 2.539 is rounded the same way. For example, mill 30 gives 76.17, which
            ' becomes 76, and mill 10 gives 25.39, which becomes 25.
            pp = mill * 2.539
        End Function
    End Structure
    ''' <summary>
    ''' A single shared value whose functions hold no state of their own. Each call recomputes from
    ''' DocumentoCampione, so it follows any later change to that document's settings.
    ''' </summary>
    Friend FoglioStampa As TipoFoglioStampa

    ''' <summary>
    ''' One printable cell. As a Structure it is copied when passed ByVal, so StampaTestoCor never
    ''' alters the caller's record. The builders write into array elements through With arr(y),
    ''' which changes the element in place.
    ''' </summary>
    Friend Structure TipoDatiStampa
        Dim IndiceColonna As Integer
        Dim NumeroPagina As Integer
        Dim Nome As String
        Dim Testo As String
        Dim Font As System.Drawing.Font
        Dim PennaTesto As Pen
        Dim PennaRettangolo As Pen
        Dim ColoreRettangolo As Brush
        Dim Coloretesto As Brush
        Dim PosiX As Integer
        Dim PosiY As Integer
        Dim PosiXRet As Integer
        Dim PosiYRet As Integer
        Dim Larghezza As Integer
        Dim Altezza As Integer
        Dim LarghezzaF As Integer
        Dim AltezzaF As Integer
        Dim ColoraRettangolo As Boolean
        Dim DisegnaRettangolo As Boolean
        Dim AllineamentoCor As System.Drawing.StringAlignment
        Dim AllineamentoF As System.Drawing.StringAlignment
        ''' <summary>
        ''' Modes used by StampaTestoCor: -1 draws a horizontal line and -2 draws only the frame,
        ''' both when DisegnaRettangolo is True. A positive value multiplies the font height to give
        ''' the line height, and 0 gives a height of 0 unless AltezzaF is set.
        ''' </summary>
        Dim RapportoAltezzaRiga As Single ' valore di ritorno e valore di partenza relativa
        Dim FormatoStampa As String
        Dim Visibile As Boolean

        ''' <summary>
        ''' Clamps the -1 and -2 drawing modes, and any other non-positive value, to 0, so
        ''' AltezzaRiga never becomes negative.
        ''' </summary>
        Private Function PriRapportoAltezzaRiga() As Single
            If RapportoAltezzaRiga > 0 Then
                PriRapportoAltezzaRiga = RapportoAltezzaRiga
            Else
                PriRapportoAltezzaRiga = 0
            End If
        End Function

        ''' <summary>
        ''' Returns black whatever the record's brushes and pens are.
        ''' </summary>
        Friend Function Colore() As System.Drawing.Color
            Colore = System.Drawing.Color.Black
        End Function
        ''' <summary>
        ''' Built from PosiX/PosiY, the same corner StampaTestoCor uses. PuntoINRett below uses the
        ''' separate PosiXRet/PosiYRet pair, which StampaTestoCor does not read.
        ''' </summary>
        Friend Function PuntoIN() As Point
            PuntoIN.X = PosiX
            PuntoIN.Y = PosiY
        End Function
        Friend Function PuntoINRett() As Point
            PuntoINRett.X = PosiXRet
            PuntoINRett.Y = PosiYRet
        End Function

        ''' <summary>
        ''' Frame size for StampaTestoCor. The choice tests AltezzaF, not Altezza, so Altezza is
        ''' used only when AltezzaF is non-zero; otherwise the height is AltezzaRiga. For example,
        ''' Font.Height 14 with ratio 2 gives 28. The width is always Larghezza.
        ''' </summary>
        Friend Function Dimensioni() As System.Drawing.Size
            If AltezzaF = 0 Then
                Dimensioni.Height = AltezzaRiga()
            Else
                Dimensioni.Height = Altezza
            End If
            Dimensioni.Width = Larghezza
        End Function
        ''' <summary>
        ''' Text-area size, with the same AltezzaF test as Dimensioni, so when AltezzaF is 0 the
        ''' frame and the text area share the line height and differ only in width.
        ''' </summary>
        Friend Function DimensioniF() As System.Drawing.Size
            If AltezzaF = 0 Then
                DimensioniF.Height = AltezzaRiga()
            Else
                DimensioniF.Height = AltezzaF
            End If
            DimensioniF.Width = LarghezzaF
        End Function

        ''' <summary>
        ''' Font.Height times the ratio, rounded to an Integer. For example, height 14 with ratio 1
        ''' gives 14, and with ratio 2 gives 28. Font is read only when the ratio is positive, so
        ''' line records (ratio -1) may leave Font as Nothing.
        ''' </summary>
        Friend Function AltezzaRiga() As Integer
            If PriRapportoAltezzaRiga() > 0 Then  ' Il valore è sostituito all'atto della stampa. 0 equivale a stampa a capo
                AltezzaRiga = Font.Height * PriRapportoAltezzaRiga()
            Else
                AltezzaRiga = 0
            End If
        End Function
        ''' <summary>
        ''' Font.Size (the em size, in points for fonts built from a number as here) rounded to an
        ''' Integer. For example, Arial 9 gives 9.
        ''' </summary>
        Friend Function LarghezzaFont() As Integer
            LarghezzaFont = Font.Size
        End Function
        ''' <summary>
        ''' A rough width estimate of characters times em size, not a measured string. For example,
        ''' "Sesso" in Arial 9 gives 5 * 9 = 45. Testo must not be Nothing, or Length throws.
        ''' </summary>
        Friend Function LarghezzaTesto() As Integer
            LarghezzaTesto = Testo.Length * LarghezzaFont()
        End Function

    End Structure

    ''' <summary>
    ''' Page geometry derived from DocumentoCampione.DefaultPageSettings, whose values are in
    ''' hundredths of an inch. Top and left margins subtract the printer's hard margins because
    ''' during printing the Graphics origin sits at the printable-area corner, not at the paper
    ''' corner.
    ''' </summary>
    Public Structure TipoFoglioStampa
        Friend PosiYInCorpoStampa() As Integer
        Friend PosiYFinCorpoStampa() As Integer
        Friend AltezzaIntestazione As Integer
        Friend Function MargineSuperiore() As Integer
            ' For example, a top margin of 39 with HardMarginY 0 gives 39, and with HardMarginY 17
            ' gives 22.
            MargineSuperiore = DocumentoCampione.DefaultPageSettings.Margins.Top - DocumentoCampione.DefaultPageSettings.HardMarginY
        End Function
        Friend Function MargineSinistro() As Integer
            MargineSinistro = DocumentoCampione.DefaultPageSettings.Margins.Left - DocumentoCampione.DefaultPageSettings.HardMarginX
        End Function
        Friend Function MargineDestro() As Integer
            ' Unlike the left and top margins, the right and bottom margins are returned without
            ' subtracting a hard margin.
            MargineDestro = DocumentoCampione.DefaultPageSettings.Margins.Right
        End Function

        Friend Function MargineInferiore() As Integer
            MargineInferiore = DocumentoCampione.DefaultPageSettings.Margins.Bottom
        End Function

        Friend Function LarghezzaPagina() As Integer
            ' Bounds reflects orientation, so in landscape this returns the long side.
            LarghezzaPagina = DocumentoCampione.DefaultPageSettings.Bounds.Width
        End Function
        Friend Function AltezzaPagina() As Integer
            AltezzaPagina = DocumentoCampione.DefaultPageSettings.Bounds.Height
        End Function

        Friend Function AltezzaAreaStampa() As Integer
            ' With the values set in ImpostaDocumentoCampione: 1169 - (39 + 39) = 1091.
            AltezzaAreaStampa = AltezzaPagina() - (DocumentoCampione.DefaultPageSettings.Margins.Top + DocumentoCampione.DefaultPageSettings.Margins.Bottom)
        End Function

        Friend Function AltezzaAreaIntestazione() As Integer
            ' Uses exactly the same formula as AltezzaAreaStampa, so the two always return the
            ' same value.
            AltezzaAreaIntestazione = AltezzaPagina() - (DocumentoCampione.DefaultPageSettings.Margins.Top + DocumentoCampione.DefaultPageSettings.Margins.Bottom)
        End Function

        Friend Function BaseAreaStampa() As Integer
            ' With ImpostaDocumentoCampione's values: 827 - (39 + 39) = 749. Every full-width
            ' record and rule in this module uses this value.
            BaseAreaStampa = LarghezzaPagina() - (DocumentoCampione.DefaultPageSettings.Margins.Left + DocumentoCampione.DefaultPageSettings.Margins.Right)
        End Function
        Friend Function AreaStampa() As Integer
            ' For example, 749 * 1091 = 817159, well within the Integer range.
            AreaStampa = BaseAreaStampa() * AltezzaAreaStampa()
        End Function

        Friend Function LimiteStampaSuperiore() As Integer
            LimiteStampaSuperiore = MargineSuperiore()
        End Function
        Friend Function LimiteStampaInferiore() As Integer
            ' Page height minus the bottom margin, e.g. 1169 - 39 = 1130. It matches PosiYFin only
            ' when HardMarginY is 0.
            LimiteStampaInferiore = AltezzaPagina() - MargineInferiore()
        End Function
        Friend Function PosiXIn() As Integer
            PosiXIn = MargineSinistro()
        End Function
        Friend Function PosiXFIn() As Integer
            ' Right edge of the print area in graphics coordinates. For example, with hard margin
            ' 0 this is 39 + 749 = 788.
            PosiXFIn = MargineSinistro() + BaseAreaStampa()
        End Function
        Friend Function PosiYIn() As Integer
            PosiYIn = MargineSuperiore()
        End Function
        Friend Function PosiYFin() As Integer
            ' Bottom of the print area. For example, 39 + 1091 = 1130 with hard margin 0.
            ' StampaNotaBene and EldazaStampaFinePagina place the footer upward from here.
            PosiYFin = MargineSuperiore() + AltezzaAreaStampa()
        End Function

    End Structure
    ''' <summary>
    ''' Draws one record and returns True, or returns False after passing any exception to
    ''' MostraErrore. Ratio -1 with a frame draws only a line, and ratio -2 with a frame draws only
    ''' the outline. Every other record gets an optional fill, then an optional frame, then its
    ''' text. TeSt is a copy, so nothing here changes the caller's record.
    ''' </summary>
    Friend Function StampaTestoCor(TeSt As TipoDatiStampa, ByRef e As PrintPageEventArgs) As Boolean
        Dim S1 As System.Drawing.Size = TeSt.Dimensioni
        Dim S2 As System.Drawing.Size = TeSt.DimensioniF
        Dim PuntoSX As New Point(TeSt.PosiX, TeSt.PosiY)
        ' The text area uses DimensioniF and the box uses Dimensioni, so the text can be narrower
        ' or wider than its frame. DrawString wraps and clips inside rt1 (no clip under Mono: FormatoTestoStampa).
        Dim rt1 As New System.Drawing.RectangleF(PuntoSX, S2)
        Dim r0 As New System.Drawing.Rectangle(PuntoSX, S1)
        Dim b1 As System.Drawing.Brush
        Dim ft1 = TeSt.Font
        Dim p1 As Pen = TeSt.PennaTesto

        ' Only startFormat reaches DrawString, so AllineamentoF sets the horizontal alignment
        ' inside rt1 while the vertical alignment keeps the StringFormat default (top).
        ' AllineamentoCor does not affect the drawn text.
        Dim startFormat As New StringFormat
        Dim StartFormatCor As New StringFormat(TeSt.AllineamentoCor)
        startFormat.Alignment = TeSt.AllineamentoF
        startFormat.FormatFlags = FormatoTestoStampa
        Try
            ' Line mode: it runs from PosiX to PosiX + Larghezza at PosiY. For example, PosiX 39
            ' and Larghezza 749 run to 788. Without DisegnaRettangolo, a -1 record falls through
            ' to the general path, where its frame height is 0 unless AltezzaF is set.
            If TeSt.RapportoAltezzaRiga = -1 And TeSt.DisegnaRettangolo Then
                Dim ini As New Point(TeSt.PosiX, TeSt.PosiY)
                Dim fin As New Point(TeSt.PosiX + TeSt.Larghezza, TeSt.PosiY)

                e.Graphics.DrawLine(TeSt.PennaRettangolo, ini, fin)
                StampaTestoCor = True : Exit Function
            End If
            ' Outline-only mode. With AltezzaF 0 the ratio is clamped to 0, so r0 has height 0 and
            ' the outline collapses to a line. A visible box needs AltezzaF and Altezza set.
            If TeSt.RapportoAltezzaRiga = -2 And TeSt.DisegnaRettangolo Then
                e.Graphics.DrawRectangle(TeSt.PennaRettangolo, r0)
                StampaTestoCor = True : Exit Function
            End If
            ' Colora il rettangolo.
            If TeSt.ColoraRettangolo Then e.Graphics.FillRectangle(TeSt.ColoreRettangolo, r0)
            'Disegna il rettangolo
            If TeSt.DisegnaRettangolo Then e.Graphics.DrawRectangle(TeSt.PennaRettangolo, r0)

            ' Reached after painting the fill first and the frame over it, so the frame stays
            ' visible. Testo Nothing also skips drawing, because VB compares Nothing as equal to
            ' "".
            If TeSt.Testo <> "" Then e.Graphics.DrawString(TeSt.Testo, TeSt.Font, TeSt.Coloretesto, rt1, startFormat)

            StampaTestoCor = True
            Exit Function

        Catch ex As Exception
            ' The exception is passed to MostraErrore with the title "Stampa", and the caller sees
            ' False.
            Call MostraErrore(ex, "Stampa", "")
            StampaTestoCor = False
        Finally
            ' The Finally block also runs on the Exit Function paths inside Try, so both formats
            ' are disposed on every exit.
            startFormat.Dispose()
            StartFormatCor.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Does the same work as StampaTestoCor for a ClsTipoDatiStampa record, with two differences:
    ''' it draws the frame before the fill, so the fill is painted over the outline's inner edge,
    ''' and it has no Finally block.
    ''' </summary>
    Friend Function C_StampaTestoCor(TeSt As ClsTipoDatiStampa, ByRef e As PrintPageEventArgs) As Boolean
        Dim S1 As System.Drawing.Size = TeSt.Dimensioni
        Dim S2 As System.Drawing.Size = TeSt.DimensioniF
        Dim PuntoSX As New Point(TeSt.PosiX, TeSt.PosiY)
        Dim rt1 As New System.Drawing.RectangleF(PuntoSX, S2)
        Dim r0 As New System.Drawing.Rectangle(PuntoSX, S1)
        Dim b1 As System.Drawing.Brush
        Dim ft1 = TeSt.Font
        Dim p1 As Pen = TeSt.PennaTesto

        Dim startFormat As New StringFormat
        Dim StartFormatCor As New StringFormat(TeSt.AllineamentoCor)
        startFormat.Alignment = TeSt.AllineamentoF
        startFormat.FormatFlags = FormatoTestoStampa
        Try
            If TeSt.RapportoAltezzaRiga = -1 And TeSt.DisegnaRettangolo Then
                Dim ini As New Point(TeSt.PosiX, TeSt.PosiY)
                Dim fin As New Point(TeSt.PosiX + TeSt.Larghezza, TeSt.PosiY)

                e.Graphics.DrawLine(TeSt.PennaRettangolo, ini, fin)
                C_StampaTestoCor = True : Exit Function
            End If
            If TeSt.RapportoAltezzaRiga = -2 And TeSt.DisegnaRettangolo Then
                e.Graphics.DrawRectangle(TeSt.PennaRettangolo, r0)
                C_StampaTestoCor = True : Exit Function
            End If
            'Disegna il rettangolo
            If TeSt.DisegnaRettangolo Then e.Graphics.DrawRectangle(TeSt.PennaRettangolo, r0)
            ' Colora il rettangolo.
            If TeSt.ColoraRettangolo Then e.Graphics.FillRectangle(TeSt.ColoreRettangolo, r0)

            If TeSt.Testo <> "" Then e.Graphics.DrawString(TeSt.Testo, TeSt.Font, TeSt.Coloretesto, rt1, startFormat)

            C_StampaTestoCor = True
            Exit Function

        Catch ex As Exception
            Call MostraErrore(ex, "Stampa", "")
            C_StampaTestoCor = False

        End Try

    End Function
    ''' <summary>
    ''' Points DocumentoCampione at a fresh PrinterSettings, which selects the system default
    ''' printer. It then fixes portrait A4 paper with 39-unit margins on every side. It always
    ''' returns True.
    ''' </summary>
    Public Function ImpostaDocumentoCampione() As Boolean

        Dim SP As String
        SP = StampantePredefinita()

        Dim nuovo As New System.Drawing.Printing.PrinterSettings
        DocumentoCampione.PrinterSettings = nuovo

        With DocumentoCampione.DefaultPageSettings
            ' PaperSize takes its width and height in hundredths of an inch, the same units the
            ' TipoFoglioStampa functions return.
            .PaperSize = New System.Drawing.Printing.PaperSize("A4", 827, 1169)
            .Landscape = False
            ' All four margins are 39, which gives the 749 x 1091 print area used in the examples
            ' throughout this module.
            .Margins.Top = 39
            .Margins.Bottom = 39
            .Margins.Left = 39
            .Margins.Right = 39
        End With
        Return True
    End Function

    Public Function StampaInizioPagina() As Boolean

    End Function

    ''' <summary>
    ''' Fills the heading records of one report layout into elements 1 to 21 of the caller's array
    ''' and draws nothing. The caller then draws each record with StampaTestoCor. The array must
    ''' have an upper bound of at least 21, or an IndexOutOfRangeException is raised. Element 0 is
    ''' never touched. Arrays are references, so the caller's elements change even though the
    ''' parameter is ByVal.
    ''' </summary>
    Public Function RptInizioReport(DatiStampaInizioReport() As TipoDatiStampa, Testo01 As String, Testo02 As String) As Boolean

        Dim FtNormale As New System.Drawing.Font("Arial", 9, FontStyle.Regular)
        Dim FtCorsivo As New System.Drawing.Font("Arial", 9, FontStyle.Italic)
        Dim FtCorsivoNeretto As New System.Drawing.Font("Arial", 9, FontStyle.Bold Or FontStyle.Italic)
        Dim FtNormale12 As New System.Drawing.Font("Arial", 12, FontStyle.Regular)
        Dim FtNeretto12 As New System.Drawing.Font("Arial", 12, FontStyle.Bold)
        Dim FtCorsivoNeretto12 As New System.Drawing.Font("Arial", 12, FontStyle.Bold Or FontStyle.Italic)
        Dim FtNormale14 As New System.Drawing.Font("Arial", 14, FontStyle.Regular)
        Dim FtCorsivo14 As New System.Drawing.Font("Arial", 14, FontStyle.Italic)
        Dim FtCorsivoNeretto14 As New System.Drawing.Font("Arial", 14, FontStyle.Bold Or FontStyle.Italic)

        Dim p1 As Pen = New Pen(Color.Black, 0.05F)
        Dim AltFont As Integer = FtNormale.Height

        Dim p2 As Point  ' Punto dove viene disegnato il testo di partenza
        p2 = Nothing

        Dim AllCentra As StringAlignment = StringAlignment.Center
        Dim AllLeft As StringAlignment = StringAlignment.Near

        Dim PuntoIniziale As Point = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)

        Dim PosiX100 = FoglioStampa.PosiXIn
        Dim PosiX05 = FoglioStampa.PosiXFIn
        Dim PosiEtiCodice As Integer = PosiX100
        ' Left edges of the heading columns, as offsets from the print-area left edge, each passed
        ' through TrasformainCentPollici. The labels and values below reuse these edges, so
        ' changing one offset moves every item placed on it.
        Dim PosiEtiCognomeNome As Integer = PosiX100 + TrasformainCentPollici(16)
        Dim PosiCognomeNome As Integer = PosiX100 + TrasformainCentPollici(86)
        Dim PosiEtiSesso As Integer = PosiX100 + TrasformainCentPollici(97)
        Dim PosiEtiNato As Integer = PosiX100 + TrasformainCentPollici(117)
        Dim PosiEtiNatoA As Integer = PosiX100 + TrasformainCentPollici(137)
        Dim PosiNatoA As Integer = PosiX100 + TrasformainCentPollici(150)
        Dim PosiEtiQualifica As Integer = PosiX100 + TrasformainCentPollici(175)

        ' Defaults for every element from 1 up to the last index: Arial 9, framed, not filled, one
        ' font line tall, 20 units wide, left aligned. The blocks below override only what
        ' differs, so any field they leave unset keeps these values. For example, CognomeNome
        ' stays framed.
        Dim Nrighe As Integer = DatiStampaInizioReport.Count - 1
        Dim y As Integer
        For y = 1 To Nrighe
            With DatiStampaInizioReport(y)
                .Font = FtNormale
                .Coloretesto = Brushes.Black
                .PennaRettangolo = p1
                .PennaTesto = p1

                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 1
                .Larghezza = TrasformainCentPollici(20)
                .LarghezzaF = TrasformainCentPollici(20)
                .AllineamentoF = StringAlignment.Near
                .AllineamentoCor = StringAlignment.Near
            End With
        Next

        ' The heading starts 11 converted units below the top of the print area, and PosiYCor then
        ' moves down row by row.
        Dim PosiYCor As Integer = PuntoIniziale.Y + TrasformainCentPollici(11)
        y = 1
        With DatiStampaInizioReport(y)
            .Nome = "Comunicazione"
            .Testo = Testo01

            .Font = FtCorsivoNeretto14
            .PosiX = PosiEtiCodice
            .PosiY = PosiYCor
            ' Setting AltezzaF makes Dimensioni and DimensioniF use these explicit heights, so the
            ' ratio of 2 below does not change this band's size. For example, a font height of 22
            ' gives 24.2, stored as 24.
            .Altezza = FtCorsivoNeretto14.Height * 1.1
            .AltezzaF = FtCorsivoNeretto14.Height * 1.1

            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .DisegnaRettangolo = True
            .ColoraRettangolo = True
            .ColoreRettangolo = Brushes.Bisque
            .Coloretesto = Brushes.Black
            .AllineamentoF = StringAlignment.Far
            .RapportoAltezzaRiga = 2
        End With

        ' Each advance adds a Double to an Integer, so the new position is rounded. The factors
        ' 1.3, 2, 1.1, 1.5 and 3 in the later steps set the gaps between rows in multiples of the
        ' font height.
        PosiYCor = PosiYCor + 1.3 * FtCorsivoNeretto14.Height
        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "EtiSpiegazione"
            .Testo = Testo02

            .PosiX = PosiEtiCodice
            .PosiY = PosiYCor
            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .Font = FtCorsivo
            .AllineamentoF = StringAlignment.Center
            .DisegnaRettangolo = False
        End With
        PosiYCor = PosiYCor + 2 * AltFont
        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "EtiCognomeNome"
            .Testo = "Cognome e Nome"
            .PosiX = PosiEtiCodice
            .PosiY = PosiYCor
            .DisegnaRettangolo = False
            .LarghezzaF = TrasformainCentPollici(85)
            .Larghezza = TrasformainCentPollici(85)
            .AllineamentoF = StringAlignment.Center
        End With

        ' The labels of this row share PosiYCor and sit side by side. Each starts at the column
        ' edge that the following value cell uses, so labels and values line up vertically.
        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "EtiSesso"
            .Testo = "Sesso"
            .PosiX = PosiCognomeNome
            .PosiY = PosiYCor
            .DisegnaRettangolo = False
            .LarghezzaF = TrasformainCentPollici(11)
            .Larghezza = TrasformainCentPollici(11)
            .AllineamentoF = StringAlignment.Center
        End With
        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "EtiNatoil"
            .Testo = "Nato il"
            .PosiX = PosiEtiSesso
            .PosiY = PosiYCor
            .DisegnaRettangolo = False
            .LarghezzaF = TrasformainCentPollici(20)
            .Larghezza = TrasformainCentPollici(20)
            .AllineamentoF = StringAlignment.Center
        End With
        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "EtiNatoA"
            .Testo = "Nato a"
            .PosiX = PosiEtiNato
            .PosiY = PosiYCor
            .DisegnaRettangolo = False
            ' The width reaches from an offset of 116 to the right edge of the print area
            ' (PosiX05), so this last cell stretches with the page width instead of using a fixed
            ' size.
            .LarghezzaF = PosiX05 - (TrasformainCentPollici(116) + PosiEtiCodice)
            .Larghezza = PosiX05 - (TrasformainCentPollici(116) + PosiEtiCodice)
            .AllineamentoF = StringAlignment.Center
        End With

        PosiYCor = PosiYCor + 1.1 * AltFont
        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "CognomeNome"
            ' Surname and name are joined with two spaces. The frame comes from the defaults loop.
            .Testo = VbAvvioPensione.DatiAnagrafe.Cognome & "  " & VbAvvioPensione.DatiAnagrafe.Nome
            .PosiX = PosiEtiCodice
            .PosiY = PosiYCor
            .LarghezzaF = TrasformainCentPollici(86)
            .Larghezza = TrasformainCentPollici(86)

        End With

        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "Sesso"
            .Testo = VbAvvioPensione.DatiAnagrafe.Sesso
            .PosiX = PosiCognomeNome
            .PosiY = PosiYCor
            .LarghezzaF = TrasformainCentPollici(11)
            .Larghezza = TrasformainCentPollici(11)
            .AllineamentoF = StringAlignment.Center
        End With

        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "NatoIl"
            .Testo = VbAvvioPensione.DatiAnagrafe.DataNascita
            .PosiX = PosiEtiSesso
            .PosiY = PosiYCor
            .LarghezzaF = TrasformainCentPollici(20)
            .Larghezza = TrasformainCentPollici(20)
            .AllineamentoF = StringAlignment.Center
        End With
        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "NatoA"
            .Testo = VbAvvioPensione.DatiAnagrafe.CodiceComuneNasc
            .PosiX = PosiEtiNato
            .PosiY = PosiYCor
            .LarghezzaF = PosiX05 - (TrasformainCentPollici(116) + PosiEtiCodice)
            .Larghezza = PosiX05 - (TrasformainCentPollici(116) + PosiEtiCodice)
            .AllineamentoF = StringAlignment.Center
        End With


        PosiYCor = PosiYCor + 1.5 * AltFont
        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "EtiQualifica"
            .Testo = "Qualifica"
            .PosiX = PosiEtiCodice
            .PosiY = PosiYCor
            .LarghezzaF = TrasformainCentPollici(15)
            .Larghezza = TrasformainCentPollici(15)
            .DisegnaRettangolo = False
        End With
        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "Qualifica"
            .Testo = VbAvvioPensione.DatiAnagrafe.NomeMansioneImmissione
            .PosiX = PosiEtiCognomeNome
            .PosiY = PosiYCor
            .LarghezzaF = TrasformainCentPollici(69)
            .Larghezza = TrasformainCentPollici(69)
        End With
        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "EtiImmGiuridica"
            .Testo = "Imm Giuridica"
            .PosiX = PosiCognomeNome
            .PosiY = PosiYCor
            .LarghezzaF = TrasformainCentPollici(31)
            .Larghezza = TrasformainCentPollici(31)
            .AllineamentoF = StringAlignment.Far
            .DisegnaRettangolo = False
        End With
        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "ImmGiuridica"
            .Testo = VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica
            .PosiX = PosiEtiNato + TrasformainCentPollici(1)
            .PosiY = PosiYCor
            .LarghezzaF = TrasformainCentPollici(20)
            .Larghezza = TrasformainCentPollici(20)
            .AllineamentoF = StringAlignment.Center

        End With
        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "EtiImmEconomica"
            .Testo = "Imm. Economica"
            .PosiX = PosiEtiNatoA + TrasformainCentPollici(8)
            .PosiY = PosiYCor
            .LarghezzaF = TrasformainCentPollici(27)
            .Larghezza = TrasformainCentPollici(27)
            .AllineamentoF = StringAlignment.Far
            .DisegnaRettangolo = False
        End With
        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "ImmEconomica"
            .Testo = VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica
            .PosiX = PosiX05 - TrasformainCentPollici(19)
            .PosiY = PosiYCor
            .LarghezzaF = TrasformainCentPollici(20)
            .Larghezza = TrasformainCentPollici(20)
            .AllineamentoF = StringAlignment.Center
        End With

        PosiYCor = PosiYCor + 1.5 * AltFont
        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "EtiTipoPensione"
            .Testo = "Pensione"
            .PosiX = PosiEtiCodice
            .PosiY = PosiYCor
            .LarghezzaF = TrasformainCentPollici(15)
            .Larghezza = TrasformainCentPollici(15)
            .DisegnaRettangolo = False
        End With
        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "TipoPensione"
            .Testo = VbAvvioPensione.DatiAnagrafe.OpzioneTuttoContributivo.ToString
            .PosiX = PosiEtiCognomeNome
            .PosiY = PosiYCor
            .LarghezzaF = TrasformainCentPollici(69)
            .Larghezza = TrasformainCentPollici(69)
        End With
        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "EtiDataPensione"
            .Testo = "Data Pensione"
            .PosiX = PosiCognomeNome
            .PosiY = PosiYCor
            .LarghezzaF = TrasformainCentPollici(31)
            .Larghezza = TrasformainCentPollici(31)
            .AllineamentoF = StringAlignment.Far
            .DisegnaRettangolo = False
        End With
        y = y + 1
        ' No width is set here, so this value keeps the 20-unit default width and its frame.
        With DatiStampaInizioReport(y)
            .Nome = "DataPensione"
            .Testo = VbAvvioPensione.DatiAnagrafe.DataCalcoloPensione.ToShortDateString
            .PosiX = PosiEtiNato + TrasformainCentPollici(1)
            .PosiY = PosiYCor
            .AllineamentoF = StringAlignment.Center

        End With
        ' Ratio -1 with DisegnaRettangolo True makes StampaTestoCor draw this record as a
        ' horizontal rule across the whole print area, three font lines below the last row.
        PosiYCor = PosiYCor + 3 * AltFont
        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "Linea"
            .Testo = ""
            .PosiX = PosiEtiCodice
            .PosiY = PosiYCor
            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = -1
            .AllineamentoF = StringAlignment.Center
        End With

        ' Always returns True, because nothing in the method reports failure.
        Return True

    End Function
    ''' <summary>
    ''' Builds a heading layout of 22 records (elements 1 to 22 must exist). Unlike RptInizioReport,
    ''' it draws the outer frame at once on e.Graphics, places its rows on the fixed RigaOrizzontale
    ''' grid, and takes the qualification from the career data. The records themselves are drawn
    ''' later by the caller.
    ''' </summary>
    Public Function StampaInizioReport(DatiStampaInizioReport() As TipoDatiStampa, Testo01 As String, Testo02 As String, ByRef e As PrintPageEventArgs) As Boolean

        Dim FtNormale As New System.Drawing.Font("Arial", 9, FontStyle.Regular)
        Dim FtCorsivo As New System.Drawing.Font("Arial", 9, FontStyle.Italic)
        Dim FtCorsivoNeretto As New System.Drawing.Font("Arial", 9, FontStyle.Bold Or FontStyle.Italic)

        Dim FtNormale12 As New System.Drawing.Font("Arial", 12, FontStyle.Regular)
        Dim FtNeretto12 As New System.Drawing.Font("Arial", 12, FontStyle.Bold)
        Dim FtCorsivoNeretto12 As New System.Drawing.Font("Arial", 12, FontStyle.Bold Or FontStyle.Italic)
        Dim FtNormale14 As New System.Drawing.Font("Arial", 14, FontStyle.Regular)
        Dim FtCorsivo14 As New System.Drawing.Font("Arial", 14, FontStyle.Italic)
        Dim FtCorsivoNeretto14 As New System.Drawing.Font("Arial", 14, FontStyle.Bold Or FontStyle.Italic)

        Dim p1 As Pen = New Pen(Color.Black, 0.05F)
        Dim AltFont As Integer = FtNormale.Height

        Dim AllCentra As StringAlignment = StringAlignment.Center
        Dim AllLeft As StringAlignment = StringAlignment.Near

        Dim BaseAreaStampa As Integer = FoglioStampa.BaseAreaStampa
        Dim AltezzaAreaStampa As Integer = FoglioStampa.AltezzaAreaStampa
        Dim PosiX100 = FoglioStampa.PosiXIn
        Dim PosiX05 = FoglioStampa.PosiXFIn

        Dim MargineSuperiore As Integer = FoglioStampa.MargineSuperiore
        Dim LimiteInferiore As Integer = FoglioStampa.LimiteStampaInferiore
        Dim PuntoIniziale As Point = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)


        Dim RigaIniziale As Integer = 6
        Dim RigaFinale As Integer = 18
        Dim R As Integer
        Dim Nrighe As Integer = RigaFinale - RigaIniziale

        ' RigaOrizzontale(R) = (5 + R) * AltFont + AltFont / 2 for R from 1 to 12, measured from
        ' the top of the graphics and not from the margin. For example, with AltFont 14: R=1 gives
        ' 91, R=3 gives 119, R=5 gives 147 and R=7 gives 175. Element 0 stays 0.
        Dim RigaOrizzontale(Nrighe) As Integer
        For R = 1 To Nrighe
            RigaOrizzontale(R) = (RigaIniziale + R - 1) * AltFont + AltFont * 0.5
        Next

        ' Integer division, e.g. 749 \ 10 = 74. Then lfoglio = 749 / 74 ≈ 10.12 and afoglio = 1091
        ' / 74 ≈ 14.74. An area narrower than 10 gives 0 here, and the Single divisions become
        ' Infinity rather than throwing.
        Dim CentoMillimetri As Integer = BaseAreaStampa \ 10
        Dim lfoglio As Single = BaseAreaStampa / CentoMillimetri
        Dim afoglio As Single = AltezzaAreaStampa / CentoMillimetri

        Dim tab(CentoMillimetri) As TipoTabulatore
        Dim i, coef As Integer

        coef = 10
        For i = 0 To CentoMillimetri - 1
            tab(i).mill = (i) * coef
        Next i 'righe del tabulato

        'Funzioni del documento

        Dim X As Integer
        X = PosiX100
        Dim PosiEtiCodice As Integer = PosiX100 + TrasformainCentPollici(2)
        Dim PosiEtiDataRichiesta As Integer = PosiX100 + TrasformainCentPollici(20)
        Dim PosiDataRichiesta As Integer = PosiX100 + TrasformainCentPollici(70)
        Dim PosiEtiCognomeNome As Integer = PosiX100 + TrasformainCentPollici(100)
        Dim PosiCognomeNome As Integer = PosiX100 + TrasformainCentPollici(110)
        Dim PosiEtiSesso As Integer = PosiX100 + TrasformainCentPollici(120)
        Dim PosiEtiNato As Integer = PosiX100 + TrasformainCentPollici(150)
        Dim PosiEtiQualifica As Integer = PosiX100 + TrasformainCentPollici(170)

        ' The frame starts four font lines below the top of the print area, is eight lines tall
        ' and spans the full width. It is drawn immediately, before any record.
        Dim PuntoDiStampa As Point = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn + (AltFont * 4))
        Dim AltRett As Integer = AltFont * 8
        Dim Dimens As New Size(BaseAreaStampa, AltRett)
        Dim RettangoloScritta As New Rectangle(PuntoDiStampa, Dimens)
        e.Graphics.DrawRectangle(p1, RettangoloScritta)

        Dim y As Integer
        Dim Nrighe1 As Integer = DatiStampaInizioReport.Count - 1
        For y = 1 To Nrighe1
            With DatiStampaInizioReport(y)
                .Font = FtNormale
                .Coloretesto = Brushes.Black
                .PennaRettangolo = p1
                .PennaTesto = p1

                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 1
                .Larghezza = TrasformainCentPollici(20)
                .LarghezzaF = TrasformainCentPollici(20)
                .AllineamentoF = StringAlignment.Near
                .AllineamentoCor = StringAlignment.Near
            End With
        Next

        ' Comunicazione sits two font lines below the top. EtiSpiegazione reuses the same
        ' PosiYCor, so its centred text falls inside the Comunicazione band.
        Dim PosiYCor As Integer = PuntoIniziale.Y + (AltFont * 2)
        y = 1
        With DatiStampaInizioReport(y)
            .Nome = "Comunicazione"
            .Testo = Testo01

            .Font = FtCorsivoNeretto14
            .PosiX = X
            .PosiY = PosiYCor
            .Altezza = FtCorsivoNeretto14.Height * 1.1
            .AltezzaF = FtCorsivoNeretto14.Height * 1.1

            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .DisegnaRettangolo = True
            .ColoraRettangolo = True
            .ColoreRettangolo = Brushes.Bisque
            .Coloretesto = Brushes.Black
            .AllineamentoF = StringAlignment.Far
            .RapportoAltezzaRiga = 2
        End With
        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "EtiSpiegazione"
            .Testo = Testo02

            .PosiX = X
            .PosiY = PosiYCor
            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .Font = FtCorsivo
            .AllineamentoF = StringAlignment.Center
            .DisegnaRettangolo = False
        End With

        ' The qualification defaults to the mansione at entry. If DataTable.Select finds rows with
        ' CodiceMOtivazione = 3, the NomeMansione of the first returned row replaces it. No row
        ' leaves the default.
        Dim DataP As String = VbAvvioPensione.DatiAnagrafe.NomeMansioneImmissione
        Dim f As String = "CodiceMOtivazione = 3"
        Dim Sdata() As DataRow = VbAvvioPensione.DsCarriera.DatiCarriera.Select(f)
        If Sdata.Length > 0 Then
            DataP = Sdata(0).Item("NomeMansione")
        End If


        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "EtiDataRichiesta"
            .Testo = "Data Richiesta"
            .PosiX = PosiEtiCodice
            .PosiY = RigaOrizzontale(1)
            .DisegnaRettangolo = False
            .LarghezzaF = TrasformainCentPollici(25)
            .Larghezza = TrasformainCentPollici(25)
        End With

        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "DataRichiesta"
            ' Today's date in the current culture's short format, in a 20-unit framed cell.
            .Testo = Date.Now.ToShortDateString
            .PosiX = PosiEtiDataRichiesta + TrasformainCentPollici(5)
            .PosiY = RigaOrizzontale(1)
            .DisegnaRettangolo = True
            .AllineamentoF = StringAlignment.Center
        End With

        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "EtiCognomeNome"
            .Testo = "Nome"
            .PosiX = PosiEtiCodice
            ' Labels and values of the same row share one RigaOrizzontale entry: rows 1, 3, 5 and
            ' 7 are used, leaving the even entries as blank spacing.
            .PosiY = RigaOrizzontale(3)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Near
        End With

        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "EtiSesso"
            .Testo = "Sesso"
            .PosiX = PosiEtiSesso - TrasformainCentPollici(12)
            .PosiY = RigaOrizzontale(3)
            .DisegnaRettangolo = False
            .LarghezzaF = TrasformainCentPollici(11)
            .Larghezza = TrasformainCentPollici(11)
            .AllineamentoF = StringAlignment.Far
        End With
        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "EtiNatoil"
            .Testo = "Nato il"
            .PosiX = PosiEtiQualifica - TrasformainCentPollici(21)
            .PosiY = RigaOrizzontale(3)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Far
        End With

        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "CognomeNome"
            .Testo = VbAvvioPensione.DatiAnagrafe.Cognome & "  " & VbAvvioPensione.DatiAnagrafe.Nome
            .PosiX = PosiEtiDataRichiesta
            .PosiY = RigaOrizzontale(3)
            .DisegnaRettangolo = True
            .LarghezzaF = TrasformainCentPollici(86)
            .Larghezza = TrasformainCentPollici(86)
        End With

        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "Sesso"
            .Testo = VbAvvioPensione.DatiAnagrafe.Sesso
            .PosiX = PosiEtiSesso
            .PosiY = RigaOrizzontale(3)
            .LarghezzaF = TrasformainCentPollici(11)
            .Larghezza = TrasformainCentPollici(11)
            .AllineamentoF = StringAlignment.Center
        End With
        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "NatoIl"
            .Testo = VbAvvioPensione.DatiAnagrafe.DataNascita
            .PosiX = PosiEtiQualifica
            .PosiY = RigaOrizzontale(3)
            .AllineamentoF = StringAlignment.Center
        End With

        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "EtiQualifica"
            .Testo = "Qualifica"
            .PosiX = PosiEtiCodice
            .PosiY = RigaOrizzontale(5)
            .LarghezzaF = TrasformainCentPollici(15)
            .Larghezza = TrasformainCentPollici(15)
            .DisegnaRettangolo = False

        End With
        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "Qualifica"
            .Testo = DataP
            .PosiX = PosiEtiDataRichiesta
            .PosiY = RigaOrizzontale(5)
            .LarghezzaF = TrasformainCentPollici(73)
            .Larghezza = TrasformainCentPollici(73)
            .DisegnaRettangolo = True
        End With
        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "EtiImmGiuridica"
            .Testo = "Imm Giuridica"
            .PosiX = PosiEtiSesso - TrasformainCentPollici(28)
            .PosiY = RigaOrizzontale(5)
            .LarghezzaF = TrasformainCentPollici(27)
            .Larghezza = TrasformainCentPollici(27)
            .AllineamentoF = StringAlignment.Far
            .DisegnaRettangolo = False
        End With
        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "ImmGiuridica"
            .Testo = VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica
            .PosiX = PosiEtiSesso
            .PosiY = RigaOrizzontale(5)
            .AllineamentoF = StringAlignment.Center

        End With
        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "EtiImmEconomica"
            .Testo = "Imm. Economica"
            .PosiX = PosiEtiQualifica - TrasformainCentPollici(28)
            .PosiY = RigaOrizzontale(5)
            .LarghezzaF = TrasformainCentPollici(27)
            .Larghezza = TrasformainCentPollici(27)
            .AllineamentoF = StringAlignment.Far
            .DisegnaRettangolo = False

        End With
        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "ImmEconomica"
            .Testo = VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica
            .PosiX = PosiEtiQualifica
            .PosiY = RigaOrizzontale(5)
            .AllineamentoF = StringAlignment.Center
        End With

        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "EtiTipoPensione"
            .Testo = "Pensione"
            .PosiX = PosiEtiCodice
            .PosiY = RigaOrizzontale(7)
            .LarghezzaF = TrasformainCentPollici(15)
            .Larghezza = TrasformainCentPollici(15)
            .DisegnaRettangolo = False
        End With
        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "TipoPensione"
            .Testo = VbAvvioPensione.DatiAnagrafe.NomeTipoPensione
            .PosiX = PosiEtiDataRichiesta
            .PosiY = RigaOrizzontale(7)
            .LarghezzaF = TrasformainCentPollici(73)
            .Larghezza = TrasformainCentPollici(73)
        End With

        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "EtiDataPensione"
            .Testo = "Pens. Vecchiaia "
            .PosiX = PosiEtiSesso - TrasformainCentPollici(28)
            .PosiY = RigaOrizzontale(7)
            .LarghezzaF = TrasformainCentPollici(27)
            .Larghezza = TrasformainCentPollici(27)
            .AllineamentoF = StringAlignment.Far
            .DisegnaRettangolo = False

        End With
        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "DataPensione"
            .Testo = VbAvvioPensione.DatiAnagrafe.C_DatePensionamento.DataPensioneVecchiaia.ToShortDateString
            .PosiX = PosiEtiSesso
            .PosiY = RigaOrizzontale(7)
            .AllineamentoF = StringAlignment.Center

        End With
        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "EtiDataPensioneAnz"
            .Testo = "Pens. Anzianità"
            .PosiX = PosiEtiQualifica - TrasformainCentPollici(28)
            .PosiY = RigaOrizzontale(7)
            .LarghezzaF = TrasformainCentPollici(27)
            .Larghezza = TrasformainCentPollici(27)
            .AllineamentoF = StringAlignment.Far
            .DisegnaRettangolo = False

        End With
        y = y + 1
        With DatiStampaInizioReport(y)
            .Nome = "DataPensioneAnz"
            ' When the early-retirement date is not after DataErrata, Testo is not assigned here.
            ' Because the defaults loop never resets Testo, the element keeps its earlier value.
            ' An element that never had text stays Nothing, and StampaTestoCor draws no text for
            ' it.
            If VbAvvioPensione.DatiAnagrafe.C_DatePensionamento.DataPensioneAnticipata > DataErrata Then .Testo = VbAvvioPensione.DatiAnagrafe.C_DatePensionamento.DataPensioneAnticipata.ToShortDateString

            .PosiX = PosiEtiQualifica
            .PosiY = RigaOrizzontale(7)
            .AllineamentoF = StringAlignment.Center

        End With

        Return True
    End Function
    Public Function StampaFineReport() As Boolean

    End Function

    ''' <summary>
    ''' Draws the footer notes immediately: each record is filled and then passed straight to
    ''' StampaTestoCor. Elements 1 to 7 must exist. StampaTestoCor's results are ignored. Any
    ''' exception outside the inner Try goes to MostraErrore and returns False.
    ''' </summary>
    Public Function StampaNotaBene(DatiStampaNotaBene() As TipoDatiStampa, e As PrintPageEventArgs) As Boolean

        Try
            Dim FtNormale As New System.Drawing.Font("Arial", 9, FontStyle.Regular)
            Dim FtCorsivo As New System.Drawing.Font("Arial", 9, FontStyle.Italic)
            Dim p1 As Pen = New Pen(Color.Black, 0.02F)
            Dim PosiXPartenza As Integer = FoglioStampa.MargineSinistro
            Dim PosiYFin As Integer = FoglioStampa.PosiYFin
            Dim AltezzaFont As Integer = FtNormale.Height
            ' The block starts four font lines above the bottom of the print area. For example,
            ' PosiYFin 1130 and AltezzaFont 14 give 1074.
            Dim PosiY As Integer = PosiYFin - AltezzaFont * 4

            ' A rule across the whole print area, using line mode (ratio -1 with a frame).
            Dim y = 1
            With DatiStampaNotaBene(y)
                .Nome = "Linea"
                .Testo = ""
                .PosiX = PosiXPartenza
                .PosiY = PosiY
                .PennaRettangolo = p1
                .ColoreRettangolo = Brushes.Black
                .LarghezzaF = FoglioStampa.BaseAreaStampa
                .Larghezza = FoglioStampa.BaseAreaStampa
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = -1
                .AllineamentoF = StringAlignment.Center
            End With
            StampaTestoCor(DatiStampaNotaBene(y), e)


            ' Adding 0.5 * AltezzaFont is rounded back into the Integer, e.g. 1074 + 7 = 1081.
            PosiY += AltezzaFont * 0.5
            y = y + 1

            ' Any exception while filling or drawing this note is discarded, so the remaining
            ' footer lines still print.
            Try
                With DatiStampaNotaBene(y)
                    .Nome = "Testo01"
                    .Testo = "Gli importi sono solo indicativi"
                    .Font = FtCorsivo
                    .PennaRettangolo = p1
                    .PosiX = PosiXPartenza
                    .PosiY = PosiY
                    .LarghezzaF = TrasformainCentPollici(130)
                    .Larghezza = TrasformainCentPollici(130)
                    .DisegnaRettangolo = False
                    .ColoraRettangolo = False
                    .ColoreRettangolo = Brushes.Black
                    .Coloretesto = Brushes.Black
                    .AllineamentoF = StringAlignment.Near
                    .RapportoAltezzaRiga = 1
                End With
                StampaTestoCor(DatiStampaNotaBene(y), e)
            Catch ex As Exception

            End Try

            ' The "Data" label and the date after it share PosiY with the first note, at offsets
            ' 150 and 165 from the left margin.
            y = y + 1
            With DatiStampaNotaBene(y)
                .Nome = "Data"
                .Testo = "Data"
                .Font = FtNormale
                .PosiX = PosiXPartenza + TrasformainCentPollici(150)
                .PosiY = PosiY
                .LarghezzaF = TrasformainCentPollici(15)
                .Larghezza = TrasformainCentPollici(15)
                .DisegnaRettangolo = False
                .ColoraRettangolo = False
                .ColoreRettangolo = Brushes.Black
                .Coloretesto = Brushes.Black
                .AllineamentoF = StringAlignment.Center
                .RapportoAltezzaRiga = 1
                .PennaRettangolo = p1
            End With
            StampaTestoCor(DatiStampaNotaBene(y), e)


            y = y + 1
            With DatiStampaNotaBene(y)
                .Nome = "Data"
                .Testo = Date.Now.ToShortDateString
                .Font = FtCorsivo
                .PosiX = PosiXPartenza + TrasformainCentPollici(165)
                .PosiY = PosiY
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = False
                .ColoraRettangolo = False
                .ColoreRettangolo = Brushes.Black
                .Coloretesto = Brushes.Black
                .AllineamentoF = StringAlignment.Near
                .RapportoAltezzaRiga = 1
            End With
            StampaTestoCor(DatiStampaNotaBene(y), e)

            ' Each following note moves down one font line.
            PosiY = PosiY + AltezzaFont
            y = y + 1

            With DatiStampaNotaBene(y)
                .Nome = "Testo02"
                .Testo = "I calcoli sono stati effettuati con la normativa in vigore a fine 2021"
                .Font = FtCorsivo
                .PosiX = PosiXPartenza
                .PosiY = PosiY
                .LarghezzaF = TrasformainCentPollici(130)
                .Larghezza = TrasformainCentPollici(130)
                .DisegnaRettangolo = False
                .ColoraRettangolo = False
                .ColoreRettangolo = Brushes.Black
                .Coloretesto = Brushes.Black
                .AllineamentoF = StringAlignment.Near
                .RapportoAltezzaRiga = 1
            End With
            StampaTestoCor(DatiStampaNotaBene(y), e)

            PosiY = PosiY + AltezzaFont
            y = y + 1

            With DatiStampaNotaBene(y)
                .Nome = "Testo03"
                .Testo = "Eventuali variazioni della stessa possono rendere i dati del tutto errati"
                .Font = FtCorsivo
                .PosiX = PosiXPartenza
                .PosiY = PosiY
                .LarghezzaF = TrasformainCentPollici(130)
                .Larghezza = TrasformainCentPollici(130)
                .DisegnaRettangolo = False
                .ColoraRettangolo = False
                .ColoreRettangolo = Brushes.Black
                .Coloretesto = Brushes.Black
                .AllineamentoF = StringAlignment.Near
                .RapportoAltezzaRiga = 1
            End With
            StampaTestoCor(DatiStampaNotaBene(y), e)

            PosiY = PosiY + AltezzaFont
            y = y + 1

            With DatiStampaNotaBene(y)
                .Nome = "Testo04"
                ' The program name shown is the assembly name without an extension.
                .Testo = "Elaborazione: Programma " & IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
                .Font = FtCorsivo
                .PosiX = PosiXPartenza + TrasformainCentPollici(120)
                .PosiY = PosiY
                .PennaRettangolo = p1
                .LarghezzaF = TrasformainCentPollici(65)
                .Larghezza = TrasformainCentPollici(65)
                .DisegnaRettangolo = False
                .ColoraRettangolo = False
                .ColoreRettangolo = Brushes.Black
                .Coloretesto = Brushes.Black
                .AllineamentoF = StringAlignment.Far
                .RapportoAltezzaRiga = 1
            End With
            StampaTestoCor(DatiStampaNotaBene(y), e)

            Return True

        Catch ex As Exception
            Call MostraErrore(ex, "Stampa Nota Bene - Funzione Stampa", "")
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Draws a measuring grid over the print area. It outlines the area, draws vertical lines at
    ''' tab(i).pp and horizontal lines every afoglio units, then draws two columns of 100 numbered
    ''' boxes, each showing its row number and y position, with 9 pt and 12 pt fonts.
    ''' </summary>
    Friend Sub StampaGriglia(ByVal e As PrintPageEventArgs)

        Dim FtNormale As New System.Drawing.Font("Arial", 9, FontStyle.Regular)
        Dim FtCorsivo As New System.Drawing.Font("Arial", 9, FontStyle.Italic)
        Dim FtCorsivoNeretto As New System.Drawing.Font("Arial", 9, FontStyle.Bold Or FontStyle.Italic)

        Dim FtNormale12 As New System.Drawing.Font("Arial", 12, FontStyle.Regular)
        Dim FtNeretto12 As New System.Drawing.Font("Arial", 12, FontStyle.Bold)
        Dim FtCorsivoNeretto12 As New System.Drawing.Font("Arial", 12, FontStyle.Bold Or FontStyle.Italic)
        Dim FtNormale14 As New System.Drawing.Font("Arial", 14, FontStyle.Regular)
        Dim FtCorsivo14 As New System.Drawing.Font("Arial", 14, FontStyle.Italic)
        Dim FtCorsivoNeretto14 As New System.Drawing.Font("Arial", 14, FontStyle.Bold Or FontStyle.Italic)

        Dim AltezzaFont = FtNormale.Height
        Dim Altezzafont12 = FtNormale12.Height

        Dim p1 As Pen = New Pen(Color.Black, 0.05F)


        Dim BaseAreaStampa As Integer = FoglioStampa.BaseAreaStampa
        Dim AltezzaAreaStampa As Integer = FoglioStampa.AltezzaAreaStampa
        Dim PosiXPartenza As Integer = FoglioStampa.MargineSinistro
        Dim PosiXFin As Integer = PosiXPartenza + BaseAreaStampa
        Dim PosiYPartenza As Integer = FoglioStampa.MargineSuperiore
        Dim LimiteInferiore As Integer = FoglioStampa.LimiteStampaInferiore
        Dim PuntoIniziale As Point = New Point(PosiXPartenza, PosiYPartenza)
        Dim DimensAreaDiStampa As Drawing.Size = New Drawing.Size(BaseAreaStampa, AltezzaAreaStampa)
        Dim RettangoliFoglio As Rectangle = New Rectangle(PuntoIniziale, DimensAreaDiStampa)


        ' With the 749 x 1091 area: 74 steps, afoglio ≈ 14.74, and tab(i).mill = 0, 10, ..., 730.
        Dim CentoMillimetri As Integer = BaseAreaStampa \ 10
        Dim lfoglio As Single = BaseAreaStampa / CentoMillimetri
        Dim afoglio As Single = AltezzaAreaStampa / CentoMillimetri

        Dim tab(CentoMillimetri) As TipoTabulatore
        Dim i, coef As Integer

        coef = 10
        For i = 0 To CentoMillimetri - 1
            tab(i).mill = (i) * coef
        Next i 'righe del tabulato

        e.Graphics.DrawRectangle(Pens.Black, RettangoliFoglio)

        For i = 0 To CentoMillimetri - 1
            ' x = tab(i).pp + left margin. For example, i=1 gives 25 + 39 = 64, and i=29 gives 736
            ' + 39 = 775. Higher values of i land to the right of the 749-wide area.
            Dim x100 As Integer = tab(i).pp + PosiXPartenza
            Dim PosiY As Integer = PosiYPartenza
            Dim InizioLinea As Point = New Point(x100, PosiY)
            Dim FineLinea As Point = New Point(x100, PosiY + AltezzaAreaStampa)
            e.Graphics.DrawLine(Pens.Blue, InizioLinea, FineLinea)
        Next

        For i = 0 To CentoMillimetri - 1
            Dim PosiX As Integer = PosiXPartenza
            ' i * afoglio is rounded into the Integer. For example, i=1 gives 39 + 14.74, so 54,
            ' and i=73 gives 39 + 1076.26, so 1115. The lines therefore stay above the 1130
            ' bottom.
            Dim y100 As Integer = PosiYPartenza + (i * afoglio)
            Dim InizioLinea As Point = New Point(PosiX, y100)
            Dim FineLinea As Point = New Point(PosiX + BaseAreaStampa, y100)
            e.Graphics.DrawLine(Pens.Blue, InizioLinea, FineLinea)
        Next

        Dim PosiY0 As Integer = PosiYPartenza
        Dim NumRiga As Integer = 1
        ' A single record reused for every box. Its RapportoAltezzaRiga and AltezzaF are never
        ' set, so Dimensioni gives each frame a height of 0.
        Dim DatoStampa As TipoDatiStampa

        Do
            With DatoStampa
                .Font = FtNormale
                .Coloretesto = Brushes.Black
                .Nome = "TipoServizi"
                .Testo = NumRiga.ToString & "  " & PosiY0.ToString
                .PosiX = PosiXPartenza
                .PosiY = PosiY0
                .Coloretesto = Brushes.Black
                .PennaRettangolo = p1
                .PennaTesto = p1
                .ColoreRettangolo = Brushes.Black
                .LarghezzaF = TrasformainCentPollici(20)
                .Larghezza = TrasformainCentPollici(20)
                .DisegnaRettangolo = True
                .ColoraRettangolo = False
                .AllineamentoF = StringAlignment.Near

            End With
            Call StampaTestoCor(DatoStampa, e)
            ' 100 rows stepped by the font height. For example, at 14 per row they reach 1400
            ' below the top, past the 1091 area height.
            PosiY0 += AltezzaFont
            NumRiga += 1
        Loop Until NumRiga > 100

        PosiY0 = PosiYPartenza
        NumRiga = 1
        ' The second column starts 30 converted units to the right and steps by the 12 pt font
        ' height, so the two columns show how far each font size advances per row.
        Do
            With DatoStampa
                .Font = FtNormale12
                .Coloretesto = Brushes.Black
                .Nome = "TipoServizi"
                .Testo = NumRiga.ToString & "  " & PosiY0.ToString
                .PosiX = PosiXPartenza + TrasformainCentPollici(30)
                .PosiY = PosiY0
                .Coloretesto = Brushes.Black
                .PennaRettangolo = p1
                .PennaTesto = p1
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .LarghezzaF = TrasformainCentPollici(30)
                .Larghezza = TrasformainCentPollici(30)
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Near
            End With
            Call StampaTestoCor(DatoStampa, e)
            PosiY0 += Altezzafont12
            NumRiga += 1
        Loop Until NumRiga > 100

    End Sub

    ''' <summary>
    ''' Has the PrintPage handler signature and draws only the measuring grid.
    ''' </summary>
    Friend Sub DocumentoStampa_StampaPagina(sender As Object, e As PrintPageEventArgs)
        Call StampaGriglia(e)
    End Sub


    Friend Sub DocumentoStampa_IniziaStampa()



    End Sub

    Friend Sub DocumentoStampa_SettaPaginaStampa()
        ' Both assignments share the same settings objects rather than copying them, so later
        ' changes to DocumentoCampione's printer or page settings also show in DocumentoStampa.
        ' Call this before StampaEtichette so the preview uses A4 with 39-unit margins.
        DocumentoStampa.PrinterSettings = DocumentoCampione.PrinterSettings ' 13-04-2013
        DocumentoStampa.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
    End Sub

    Friend Sub DocumentoStampa_FineStampa()

        ' Disposes the shared document. The field still refers to the disposed object afterwards.
        DocumentoStampa.Dispose()
    End Sub

    ''' <summary>
    ''' A new PrinterSettings refers to the system default printer, so its PrinterName is that
    ''' printer's name. Any exception while reading it returns "".
    ''' </summary>
    Public Function StampantePredefinita() As String
        Dim settings As New PrinterSettings()
        Try
            Return settings.PrinterName
        Catch ex As Exception
            Return ""
        Finally
            settings = Nothing

        End Try
    End Function

    ''' <summary>
    ''' Fills one record per visible grid column and adds to the caller's counters. The record index
    ''' is the column's Index, not its visible position, so the array needs at least as many
    ''' elements as the grid has columns, and hidden columns leave gaps. The counters are ByRef and
    ''' never reset here: passing 5 with two visible columns yields 7.
    ''' </summary>
    Friend Function DatiColonneGriglia(ByRef DatiColonne() As TipoDatiStampa, DatiGriglia As DataGridView, Optional ByRef _LarghezzaTotale As Integer = 0,
                                       Optional ByRef ColonneVisibili As Integer = 0, Optional TestoConIndice As Boolean = False) As Boolean
        ' Inizializza i dati di stampa per ogni colonna 
        ' Restituisce le colonne visibili e la larghezza totale
        Dim o As Integer = DatiColonne.Count - 1
        Dim i As Integer
        ' Resets every IndiceColonna first. Afterwards, elements of hidden columns read 0, which
        ' is also the value a visible column at Index 0 gets.
        For i = 0 To o
            DatiColonne(i).IndiceColonna = 0
        Next

        For Each col As DataGridViewColumn In DatiGriglia.Columns
            If col.Visible Then
                ColonneVisibili += 1
                ' The header text is stored as Testo. With TestoConIndice, the column index is
                ' appended, e.g. "Importo 3".
                Dim ind = col.Index
                _LarghezzaTotale += col.Width
                With DatiColonne(ind)
                    .IndiceColonna = ind
                    .Nome = col.DataPropertyName
                    If Not TestoConIndice Then
                        .Testo = col.HeaderText
                    Else
                        .Testo = col.HeaderText & " " & col.Index.ToString
                    End If

                    .Larghezza = col.Width
                    .LarghezzaF = col.Width
                    ' Centre alignments map to Center, left alignments to Near and right
                    ' alignments to Far.
                    Select Case col.DefaultCellStyle.Alignment
                        Case Is = DataGridViewContentAlignment.MiddleCenter, DataGridViewContentAlignment.TopCenter,
                             DataGridViewContentAlignment.BottomCenter
                            .AllineamentoF = StringAlignment.Center
                        Case Is = DataGridViewContentAlignment.TopLeft, DataGridViewContentAlignment.MiddleLeft,
                                DataGridViewContentAlignment.BottomLeft
                            .AllineamentoF = StringAlignment.Near
                        Case Is = DataGridViewContentAlignment.TopRight, DataGridViewContentAlignment.BottomRight,
                                  DataGridViewContentAlignment.MiddleRight
                            .AllineamentoF = StringAlignment.Far
                        ' NotSet and any other value are aligned Far, like the right alignments.
                        Case Else
                            .AllineamentoF = StringAlignment.Far
                    End Select
                    ' Always True at this point, because only visible columns reach this block.
                    ' Elements of hidden columns keep their previous Visibile.
                    .Visibile = col.Visible
                End With

            End If
        Next
        Return True

    End Function
    ''' <summary>
    ''' Fills the caller's record (ByRef) as a full-width rule at PosiYCor and draws nothing. Font
    ''' may stay Nothing, because with ratio -1 AltezzaRiga returns 0 without reading it.
    ''' </summary>
    Public Function StampaLinea(ByRef DatiStampa As TipoDatiStampa, PosiYCor As Integer) As Boolean
        Dim FtNormale As New System.Drawing.Font("Arial", 9, FontStyle.Regular)
        Dim p1 As Pen = New Pen(Color.Black, 0.02F)
        Dim PosiXPartenza As Integer = FoglioStampa.MargineSinistro
        Dim PosiYFin As Integer = FoglioStampa.PosiYFin
        Dim AltezzaFont As Integer = FtNormale.Height

        With DatiStampa
            .Nome = "Linea"
            .Testo = ""
            .PosiX = PosiXPartenza
            .PosiY = PosiYCor
            .PennaRettangolo = p1
            .ColoreRettangolo = Brushes.Black
            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = -1
            .AllineamentoF = StringAlignment.Center
        End With
        Return True

    End Function
    ''' <summary>
    ''' Shows DocumentoStampa in a print preview. SettaggioPreview is a local fixed at True, so the
    ''' print-dialog branch runs only if that value is changed.
    ''' </summary>
    Public Sub StampaEtichette()

        Dim SettaggioPreview As Boolean = True
        Try
            If SettaggioPreview = False Then
                Dim yy As New System.Windows.Forms.PrintDialog
                yy.Document = DocumentoStampa

                If yy.ShowDialog = DialogResult.OK Then
                    DocumentoStampa.Print()
                End If

            Else
                Dim PrePag As New PrintPreviewDialog
                PrePag.Document = DocumentoStampa
                ' The preview shows two pages side by side.
                PrePag.PrintPreviewControl.Columns = 2
                PrePag.ShowDialog()
                PrePag.Dispose()
            End If
            Exit Sub

        Catch ex As System.Exception
            ' Any failure while opening the preview or printing ends here with an error message
            ' box, and the method returns normally.
            MessageBox.Show("An error occurred while trying to load the document for Print Preview." & " " &
                "Make sure you currently have access to a printer." & " " &
                "A printer must be connected and accessible for Print Preview to work.", "me.ext",
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Draws a page footer immediately: a rule across the print area six converted units above its
    ''' bottom, then today's date at the left margin, "pag. n" and "di N". It always returns True.
    ''' </summary>
    Public Function EldazaStampaFinePagina(PaginaCorrente As Integer, PagineTotali As Integer, Testo As String, ByRef e As PrintPageEventArgs) As Boolean

        Dim FtNormale As New System.Drawing.Font("Arial", 9, FontStyle.Regular)
        Dim p1 As Pen = New Pen(Color.Black, 0.05F)
        Dim PosiXCor As Integer = FoglioStampa.MargineSinistro
        Dim PosiXFin As Integer = PosiXCor + FoglioStampa.BaseAreaStampa
        Dim PosiY100 As Integer = FoglioStampa.MargineSuperiore
        Dim PosiYFin As Integer = PosiY100 + FoglioStampa.AltezzaAreaStampa

        Dim PosiXPagina As Integer = PosiXCor
        Dim PosiYPagina As Single = PosiYFin

        ' PosiYPagina is a Single, so subtracting here and storing in an Integer rounds the
        ' result.
        Dim PosiY0 As Integer = PosiYPagina - TrasformainCentPollici(6)
        Dim AltezzaFont As Integer = FtNormale.Height
        Dim LarghezzaFoglio As Integer = TrasformainCentPollici(30)
        Dim PuntoFoglio As Point = New Point(PosiXPagina, PosiY0)
        Dim DimensioniFoglioF As SizeF = New System.Drawing.SizeF(LarghezzaFoglio, AltezzaFont)
        Dim DimensoiniFoglio As Size = New System.Drawing.Size(LarghezzaFoglio, AltezzaFont)
        Dim RettangoloFoglio As Rectangle = New Rectangle(PuntoFoglio, DimensoiniFoglio)


        Dim format As New StringFormat
        Dim RisolviCapoLinea As Boolean = False
        Dim NoRettangolo As Boolean = False
        Dim TestoStampa As String = ""
        Dim Daticolonna As TipoDatiStampa

        ' The rule spans from the left margin to the right edge of the print area, at the footer's
        ' top.
        e.Graphics.DrawLine(p1, PosiXCor, PuntoFoglio.Y, PosiXFin, PuntoFoglio.Y)

        format.Alignment = StringAlignment.Near
        ' Disegna il testo, e ritorna il nuovo punto, a capo
        PuntoFoglio.Y += TrasformainCentPollici(1)
        ' Shared settings for the three footer cells: Arial 9, one font line tall, 30 units wide.
        ' DisegnaRettangolo is left False, so no frames are drawn.
        With Daticolonna
            .Font = FtNormale
            .Coloretesto = Brushes.Black
            .RapportoAltezzaRiga = 1
            .LarghezzaF = LarghezzaFoglio
            .Larghezza = LarghezzaFoglio
            .PosiY = PuntoFoglio.Y
        End With
        TestoStampa = Date.Today.ToShortDateString
        Daticolonna.PosiX = PuntoFoglio.X
        Daticolonna.Testo = TestoStampa
        Call StampaTestoCor(Daticolonna, e)
        ' The page-number cells use absolute x positions from TrasformainCentPollici(140) and
        ' (155), not offsets added to the left margin as the date cell uses.
        PuntoFoglio.X = TrasformainCentPollici(140)
        TestoStampa = "pag. " & PaginaCorrente.ToString
        Daticolonna.PosiX = PuntoFoglio.X
        Daticolonna.Testo = TestoStampa
        Call StampaTestoCor(Daticolonna, e)
        PuntoFoglio.X = TrasformainCentPollici(155)
        TestoStampa = "di  " & PagineTotali.ToString
        Daticolonna.PosiX = PuntoFoglio.X
        Daticolonna.Testo = TestoStampa
        Call StampaTestoCor(Daticolonna, e)

        Return True

    End Function
End Module
