' Draws the fixed parts of a printed pension report onto the Graphics of a PrintPageEventArgs: a
' first-page header with a coloured title band and the person's personal and hiring data, a
' shorter header for later pages, and a footer with notices and the print date. Each text element
' is described by filling a TipoDatiStampa variable and passing it to StampaTestoCor. Fields not
' reassigned keep the value set for the previous element, so the order of assignments decides
' fonts, heights and alignments. Fonts, pen and line heights are fields built once per instance,
' and page geometry comes from FoglioStampa, Stampa_Documento and DocumentoCampione.
Imports System.Drawing.Printing
Imports GarmeTia.clsTipoPensione
Imports GarmeTia.ClsISR
Imports GarmeTia.clsTipoPensioneSlit
Imports GarmeTia.clsTipoPensioni
Public Class ClsStampaDatiGenerali

    Friend StampaEffettuata As Boolean = False

    Friend ValoreErrato As Integer = -2300
    Friend DatoErrore As String = ""
    ''' <summary>
    ''' Cutoff date for the first-page header: an immission date is printed only when it is later
    ''' than this, otherwise the box is left blank.
    ''' </summary>
    Friend DataErrata As Date = #1/1/1900#

    Friend GrigliaDati As DataGridView

    Friend TabellaDati As New DataTable()

    Friend TabellaImporti As New DataTable()


    ''' <summary>
    ''' Only its DefaultPageSettings are read here, to get the paper width and orientation that
    ''' centre the first-page header.
    ''' </summary>
    Friend Stampa_Documento As New PrintDocument

    Friend StampaTabella As New PrintDocument

    Friend frmAnteprima As New ClsPrintPreviewDialogSelectPrinter

    Friend frmAnteprimaRic As New PrintPreviewDialog

    ''' <summary>
    ''' Set from DatiAnagrafe when the instance is built, so a later reassignment of DatiAnagrafe
    ''' does not reach this field; all three methods read surname, name and dates from it.
    ''' </summary>
    Friend C_Anagrafe As ClsAnagrafe = DatiAnagrafe
    Friend Carriera As ClsAnagrafe
    Friend FlagStampaDiretta As Boolean = False

    ''' <summary>
    ''' Shared by every element; since TipoDatiStampa keeps its last Font, an element that sets no
    ''' font prints with whichever of these was assigned before it.
    ''' </summary>
    Friend Font7 As New Font("Arial", 7, FontStyle.Regular)
    Friend Font8 As New Font("Arial", 8, FontStyle.Regular)

    Friend Font9 As New Font("Arial", 9, FontStyle.Regular)
    Friend Font9B As New Font("Arial", 9, FontStyle.Bold)
    Friend Font9I As New Font("Arial", 9, FontStyle.Italic)
    Private Font9BI As New Font("Arial", 9, FontStyle.Bold Or FontStyle.Italic)
    Private Font12 As New Font("Arial", 12, FontStyle.Regular)
    Private Font12B As New Font("Arial", 12, FontStyle.Bold)
    Private Font12BI As New Font("Arial", 12, FontStyle.Bold Or FontStyle.Italic)
    Friend Font14 As New Font("Arial", 14, FontStyle.Regular)
    Friend Font14I As New Font("Arial", 14, FontStyle.Italic)
    Friend Font14BI As New Font("Arial", 14, FontStyle.Bold Or FontStyle.Italic)

    ''' <summary>
    ''' Very thin pen used both for the header boxes drawn directly and as the rectangle and text
    ''' pen of every element.
    ''' </summary>
    Friend PennaCor As New Pen(Color.Black, 0.05)

    ''' <summary>
    ''' Font.Height is the font's line spacing in pixels, read once here; every vertical step in the
    ''' methods below is a multiple of Altezza9.
    ''' </summary>
    Friend Altezza8 As Integer = Font8.Height
    Friend Altezza9 As Integer = Font9.Height
    Private Altezza12 As Integer = Font12.Height

    ''' <summary>
    ''' Draws the first-page header: a box three rows below the top margin, the Testo01 title band,
    ''' the Testo02 subtitle, then three data rows (print date; name, sex, birth date; job title and
    ''' the two immission dates) laid on a grid of row offsets. Returns False only when drawing
    ''' inside the inner Try fails.
    ''' </summary>
    Friend Function StampaInizioReportPaginaUNO(Testo01 As String, Testo02 As String, ByRef e As Printing.PrintPageEventArgs) As Boolean
        Dim X01 As TipoDatiStampa
        Try

            ' FoglioStampa supplies the print area width and height; only the page width below
            ' decides the horizontal position.
            Dim MargSIn As Integer = FoglioStampa.BaseAreaStampa
            Dim MargDes As Integer = FoglioStampa.AltezzaAreaStampa
            Dim AncPag As Integer = Stampa_Documento.DefaultPageSettings.PaperSize.Width
            Dim AltPag As Integer = Stampa_Documento.DefaultPageSettings.PaperSize.Height
            Dim ModoStamOriz As Boolean = Stampa_Documento.DefaultPageSettings.Landscape
            ' In landscape the paper height becomes the horizontal extent, because PaperSize
            ' always reports portrait dimensions.
            If ModoStamOriz Then
                AncPag = AltPag
            End If

            'Calcolo Larghezza e posizione della stampa sul Video
            Dim LarghezzazTesto As Integer = TrasformainCentPollici(190)
            ' Centres the text block on the page; "/" yields a Double that is rounded on
            ' assignment, e.g. (827 - 748) / 2 = 39.5 becomes 40 by round-half-to-even.
            Dim PosxIn As Integer = (AncPag - LarghezzazTesto) / 2
            Dim PosxDes As Integer = PosxIn
            Dim PosxFin As Integer = PosxIn + LarghezzazTesto
            ' The top margin comes from DocumentoCampione, not from Stampa_Documento, so the two
            ' documents must share margins for the header to sit where expected.
            Dim MargineSup As Integer = DocumentoCampione.DefaultPageSettings.Margins.Top
            Dim PosiYIniziale As Integer = DocumentoCampione.DefaultPageSettings.Margins.Top + TrasformainCentPollici(40)

            Dim PalIn As New Point(PosxIn, MargineSup)

            'Questo Evento ha solo la Testata
            Dim IndiceColonna As Integer = 6 'Colonna Iniziale
            Dim ColonnaFinale As Integer = 18 'Colonna Finale 
            ' Twelve usable rows, so RigheY below has entries 0 to 12.
            Dim RigheValide As Integer = ColonnaFinale - IndiceColonna
            Dim Altezza9 As Integer = Me.Altezza9
            Dim Colonne12 As Integer = MargSIn \ 10
            Dim PassX12 As Single = MargSIn * 1.0 / Colonne12
            Dim PassY12 As Single = MargDes * 1.0 / Colonne12


            Dim IndiceRighe As Integer = 1


            ' Horizontal tab stops as offsets from the centred left edge; several labels are
            ' placed by subtracting their own width plus a small gap from a stop so they end just
            ' before the value box.
            Dim PosiX1 As Integer = PosxIn
            Dim PosiX2 As Integer = PosxIn + TrasformainCentPollici(2)
            Dim PosiX3 As Integer = PosxIn + TrasformainCentPollici(20)
            Dim PosiX4 As Integer = PosxIn + TrasformainCentPollici(70)
            Dim PosiX5 As Integer = PosxIn + TrasformainCentPollici(100)
            Dim PosiX6 As Integer = PosxIn + TrasformainCentPollici(110)
            Dim PosiX7 As Integer = PosxIn + TrasformainCentPollici(120)
            Dim PosiX8 As Integer = PosxIn + TrasformainCentPollici(157)
            Dim PosiX9 As Integer = PosxIn + TrasformainCentPollici(167)

            ' The outer box starts three rows below the top margin and is 8.5 rows tall, framing
            ' title, subtitle and the data rows.
            Dim Ppt As New Point(PosxIn, MargineSup + (Altezza9 * 3)) 'costruisco il Punto
            Dim Psr2 As New Size(LarghezzazTesto, Altezza9 * 8.5) 'costruisco il Size
            Dim Prt2 As New Rectangle(Ppt, Psr2)

            e.Graphics.DrawRectangle(PennaCor, Prt2)

            Try
                Dim Riga As Integer

                'Stampa Testi
                X01.Nome = "Comunicazione"
                X01.Testo = Testo01
                X01.Font = Font14BI
                X01.PosiX = PosiX1
                Riga = PalIn.Y + Me.Altezza9
                X01.PosiY = Riga
                X01.PennaRettangolo = PennaCor
                X01.PennaTesto = PennaCor
                X01.Altezza = CInt(Font14BI.Height * 1.1)
                X01.AltezzaF = CInt(Font14BI.Height * 1.1)
                X01.LarghezzaF = LarghezzazTesto
                X01.Larghezza = LarghezzazTesto
                X01.DisegnaRettangolo = True
                X01.ColoraRettangolo = True
                X01.ColoreRettangolo = Brushes.Bisque
                X01.Coloretesto = Brushes.Black
                ' Far alignment puts the title at the right end of its band.
                X01.AllineamentoF = StringAlignment.Far
                X01.RapportoAltezzaRiga = 2
                StampaTestoCor(X01, e)
                ' Advances 1.3 rows; CInt rounds the fractional result.
                Riga = CInt(Riga + 1.3 * Altezza9)
                ' The subtitle inherits from the title the rectangle size based on Font14BI and
                ' the full block width, while font and alignment are reset.
                X01.Nome = "EtiSpiegazione"
                X01.Testo = Testo02
                X01.PosiX = PosiX1
                X01.PosiY = Riga
                X01.Font = Font9I
                X01.AllineamentoF = StringAlignment.Center
                X01.ColoraRettangolo = False
                X01.DisegnaRettangolo = False
                X01.RapportoAltezzaRiga = 1
                StampaTestoCor(X01, e)


                Dim RigheY(RigheValide) As Integer
                RigheY(0) = 0
                For I As Integer = 1 To RigheValide
                    RigheY(I) = CInt(Riga + (I * Altezza9) + (Altezza9 * (30 / 50)))
                Next

                ' Only odd rows 1, 3 and 5 are used, leaving an empty row between data lines.
                IndiceRighe = 1


                X01.Nome = "EtiDataRichiesta"
                X01.Testo = "Data Stampa"
                X01.PosiX = PosiX2
                X01.PosiY = RigheY(IndiceRighe)
                X01.DisegnaRettangolo = False
                ' From here the box height follows Font9B, while the font in use is still Font9I
                ' inherited from the subtitle.
                X01.LarghezzaF = TrasformainCentPollici(25)
                X01.Larghezza = TrasformainCentPollici(25)
                X01.Altezza = CInt(Font9B.Height * 1.1)
                X01.AltezzaF = CInt(Font9B.Height * 1.1)

                StampaTestoCor(X01, e)
                X01.Nome = "DataStampa"
                ' Short date in the current culture's format, taken at the moment the page is
                ' drawn.
                X01.Testo = DateTime.Now.ToShortDateString
                X01.PosiX = PosiX3 + TrasformainCentPollici(5)
                X01.PosiY = RigheY(IndiceRighe)
                X01.DisegnaRettangolo = True
                X01.AllineamentoF = StringAlignment.Center
                StampaTestoCor(X01, e)


                ' Row 3 holds name, sex and birth date; the following elements keep this PosiY
                ' until it is set again.
                IndiceRighe += 2
                X01.Nome = "EtiCognomeNome"
                X01.Testo = "Nome"
                X01.PosiX = PosiX2
                X01.PosiY = RigheY(IndiceRighe)
                X01.DisegnaRettangolo = False
                X01.AllineamentoF = StringAlignment.Near
                StampaTestoCor(X01, e)


                ' Label ends one unit before PosiX7, where the sex value box starts.
                X01.Nome = "EtiSesso"
                X01.Testo = "Sesso"
                X01.PosiX = PosiX7 - TrasformainCentPollici(12)
                X01.DisegnaRettangolo = False
                X01.LarghezzaF = TrasformainCentPollici(11)
                X01.Larghezza = TrasformainCentPollici(11)
                X01.AllineamentoF = StringAlignment.Center

                StampaTestoCor(X01, e)
                X01.Nome = "EtiNatoil"
                X01.Testo = "Nato il"
                X01.PosiX = PosiX9 - TrasformainCentPollici(17)
                X01.DisegnaRettangolo = False
                X01.AllineamentoF = StringAlignment.Center
                X01.LarghezzaF = TrasformainCentPollici(16)
                X01.Larghezza = TrasformainCentPollici(16)

                StampaTestoCor(X01, e)

                ' Surname and name are joined by two spaces.
                X01.Nome = "CognomeNome"
                X01.Testo = C_Anagrafe.Cognome & "  " & C_Anagrafe.Nome
                X01.PosiX = PosiX3
                X01.DisegnaRettangolo = True
                X01.LarghezzaF = TrasformainCentPollici(86)
                X01.Larghezza = TrasformainCentPollici(86)
                X01.AllineamentoF = StringAlignment.Near
                StampaTestoCor(X01, e)

                ' This sets AllineamentoCor, while AllineamentoF stays Center from the previous
                ' label.
                X01.Nome = "Sesso"
                X01.Testo = C_Anagrafe.Sesso
                X01.PosiX = PosiX7
                X01.PosiY = RigheY(IndiceRighe)
                X01.LarghezzaF = TrasformainCentPollici(6)
                X01.Larghezza = TrasformainCentPollici(6)
                X01.AllineamentoCor = StringAlignment.Center
                StampaTestoCor(X01, e)
                X01.Nome = "NatoIl"
                X01.Testo = C_Anagrafe.DataNascita
                X01.PosiX = PosiX9
                X01.LarghezzaF = TrasformainCentPollici(20)
                X01.Larghezza = TrasformainCentPollici(20)
                X01.AllineamentoF = StringAlignment.Center
                X01.DisegnaRettangolo = True
                StampaTestoCor(X01, e)

                ' Row 5 holds the job title and the legal and economic immission dates.
                IndiceRighe += 2
                X01.Nome = "EtiQualifica"
                X01.Testo = "Qualifica"
                X01.PosiX = PosiX2
                X01.PosiY = RigheY(IndiceRighe)
                X01.LarghezzaF = TrasformainCentPollici(15)
                X01.Larghezza = TrasformainCentPollici(15)
                X01.DisegnaRettangolo = False
                X01.AllineamentoCor = StringAlignment.Near
                StampaTestoCor(X01, e)


                X01.Nome = "Qualifica"
                X01.Testo = C_Anagrafe.NomeMansioneImmissione
                X01.PosiX = PosiX3
                X01.LarghezzaF = TrasformainCentPollici(70)
                X01.Larghezza = TrasformainCentPollici(70)
                X01.DisegnaRettangolo = True
                StampaTestoCor(X01, e)

                X01.Nome = "EtiImmGiuridica"
                X01.Testo = "Imm Giuridica"
                ' Right-aligned label ending one unit before the legal date box at PosiX7.
                X01.PosiX = PosiX7 - TrasformainCentPollici(26)
                X01.LarghezzaF = TrasformainCentPollici(25)
                X01.Larghezza = TrasformainCentPollici(25)
                X01.AllineamentoCor = StringAlignment.Far
                X01.DisegnaRettangolo = False
                StampaTestoCor(X01, e)

                X01.Nome = "ImmGiuridica"
                ' A date at or before 1/1/1900, including the default Date value, prints as an
                ' empty box.
                If C_Anagrafe.DataImmissioneGiuridica > DataErrata Then
                    X01.Testo = C_Anagrafe.DataImmissioneGiuridica.ToShortDateString
                Else : X01.Testo = ""
                End If

                X01.PosiX = PosiX7
                X01.LarghezzaF = TrasformainCentPollici(20)
                X01.Larghezza = TrasformainCentPollici(20)
                X01.AllineamentoCor = StringAlignment.Center
                X01.DisegnaRettangolo = True
                StampaTestoCor(X01, e)


                X01.Nome = "EtiImmEconomica"
                X01.Testo = "Imm. Economica"
                X01.PosiX = PosiX9 - TrasformainCentPollici(29)
                X01.PosiY = RigheY(IndiceRighe)
                X01.LarghezzaF = TrasformainCentPollici(28)
                X01.Larghezza = TrasformainCentPollici(28)
                X01.AllineamentoCor = StringAlignment.Far
                X01.DisegnaRettangolo = False
                StampaTestoCor(X01, e)
                X01.Nome = "ImmEconomica"
                ' Same cutoff rule as the legal immission date.
                If C_Anagrafe.DataImmissioneEconomica > DataErrata Then
                    X01.Testo = C_Anagrafe.DataImmissioneEconomica.ToShortDateString
                Else : X01.Testo = ""
                End If
                X01.PosiX = PosiX9
                X01.PosiY = RigheY(IndiceRighe)
                X01.LarghezzaF = TrasformainCentPollici(20)
                X01.Larghezza = TrasformainCentPollici(20)
                X01.AllineamentoCor = StringAlignment.Center
                X01.DisegnaRettangolo = True
                StampaTestoCor(X01, e)


            Catch ex As Exception
                ' Shows the error with its stack trace and reports failure to the caller.
                MostraErrore(ex, "Stampa Inizio Pagina 1 " & ex.StackTrace, "")

                Return False
            End Try

        Catch ex As Exception

        End Try

        ' Also reached when the outer Try catches an exception, which is discarded without a
        ' message.
        Return True

    End Function

    ''' <summary>
    ''' Draws the header for pages after the first: a four-row box, the title band with Testo02
    ''' sharing its line, and one row with the person's name. Geometry comes entirely from
    ''' FoglioStampa; the result is True even after an error, which is only shown to the user.
    ''' </summary>
    Friend Function StampaInizioReportPaginaSucc(ByRef Testo01 As String, Testo02 As String, ByRef e As Printing.PrintPageEventArgs) As Boolean
        Try
            Dim Allineamento As StringAlignment = StringAlignment.Center
            Dim Allineamento8 As StringAlignment = StringAlignment.Near
            Dim MargSIn As Integer = FoglioStampa.BaseAreaStampa
            Dim MargDes As Integer = FoglioStampa.AltezzaAreaStampa
            ' Left edge comes straight from FoglioStampa instead of being centred on the paper as
            ' on page one.
            Dim PosxIn As Integer = FoglioStampa.PosiXIn
            Dim PosxFin As Integer = FoglioStampa.PosiXFIn
            Dim MargineSup As Integer = FoglioStampa.MargineSuperiore
            Dim LimiteStampa As Integer = FoglioStampa.LimiteStampaInferiore
            Dim PalIn As New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
            Dim IndiceColonna As Integer = 6 'Colonna Iniziale
            Dim ColonnaFinale As Integer = 18 'Colonna Finale 
            Dim RigheValide As Integer = ColonnaFinale - IndiceColonna
            Dim RigheY(RigheValide) As Integer
            Dim Altezza9 As Integer = Me.Altezza9
            Dim Colonne12 As Integer = MargSIn \ 10
            Dim PassX12 As Single = MargSIn * 1.0 / Colonne12
            Dim PassY12 As Single = MargDes * 1.0 / Colonne12

            ' Tabula8 has Colonne12 + 1 entries; the loop fills 0 to Colonne12 - 1 with 0, 10, 20
            ' and so on, and the last entry keeps its default.
            Dim Tabula8(Colonne12) As TipoTabulatore
            Dim MillMetri As Integer = 10
            Dim X01 As TipoDatiStampa
            For I As Integer = 0 To Colonne12 - 1
                Tabula8(I).mill = I * MillMetri
            Next

            Dim IndiceRighe As Integer

            'Stampa della Caselle - Chiave 
            Dim CKIndiceReg As Integer


            IndiceRighe = 1
            Dim PosiX1 As Integer = PosxIn

            Dim PosiX2 As Integer = PosxIn + TrasformainCentPollici(2)
            Dim PosiX3 As Integer = PosxIn + TrasformainCentPollici(20)
            Dim PosiX4 As Integer = PosxIn + TrasformainCentPollici(70)
            Dim PosiX5 As Integer = PosxIn + TrasformainCentPollici(100)
            Dim PosiX6 As Integer = PosxIn + TrasformainCentPollici(110)
            Dim PosiX7 As Integer = PosxIn + TrasformainCentPollici(120)
            Dim PosiX8 As Integer = PosxIn + TrasformainCentPollici(150)
            Dim PosiX9 As Integer = PosxIn + TrasformainCentPollici(170)

            ' Box starts four rows below PosiYIn and is four rows tall, spanning the whole print
            ' base.
            Dim Ppt As New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn + (Altezza9 * 4)) 'costruisco il Punto
            Dim Psr2 As New Size(MargSIn, Altezza9 * 4) 'costruisco il Size
            Dim Prt2 As New Rectangle(Ppt, Psr2)

            e.Graphics.DrawRectangle(PennaCor, Prt2)


            Dim Riga As Integer
            ' A fresh value clears anything left from a previous use, then the common defaults are
            ' set.
            X01 = New TipoDatiStampa
            X01.Font = Font9
            X01.Coloretesto = Brushes.Black
            X01.PennaRettangolo = PennaCor
            X01.PennaTesto = PennaCor
            X01.ColoreRettangolo = Brushes.Black
            X01.ColoraRettangolo = False
            X01.DisegnaRettangolo = True
            X01.RapportoAltezzaRiga = 1
            X01.Larghezza = TrasformainCentPollici(20)
            X01.LarghezzaF = TrasformainCentPollici(20)
            X01.AllineamentoF = StringAlignment.Near
            X01.AllineamentoCor = StringAlignment.Near

            ' Title line sits two rows below PosiYIn, so the title band lies above the box drawn
            ' earlier.
            Riga = PalIn.Y + Altezza9 * 2
            CKIndiceReg = 1
            'Stampa Testo01
            X01.Nome = "Comunicazione"
            X01.Testo = Testo01
            X01.Font = Font14BI
            X01.PosiX = PosiX1
            X01.PosiY = Riga
            X01.Altezza = CInt(Font14BI.Height * 1.1)
            X01.AltezzaF = CInt(Font14BI.Height * 1.1)
            X01.LarghezzaF = FoglioStampa.BaseAreaStampa
            X01.Larghezza = FoglioStampa.BaseAreaStampa
            X01.DisegnaRettangolo = True
            X01.ColoraRettangolo = True
            X01.ColoreRettangolo = Brushes.Bisque
            X01.Coloretesto = Brushes.Black
            X01.AllineamentoF = StringAlignment.Far
            X01.RapportoAltezzaRiga = 2
            StampaTestoCor(X01, e)

            CKIndiceReg += 1
            'Stampa Testo02 
            X01.Nome = "EtiSpiegazione"
            ' Same Y as the title: the centred subtitle shares the band with the right-aligned
            ' title, and keeps the Font14BI height and RapportoAltezzaRiga of 2 set for it.
            X01.Testo = Testo02
            X01.PosiX = PosiX1
            X01.PosiY = Riga
            X01.LarghezzaF = FoglioStampa.BaseAreaStampa()
            X01.Larghezza = FoglioStampa.BaseAreaStampa()
            X01.Font = Font9I
            X01.AllineamentoF = StringAlignment.Center
            X01.DisegnaRettangolo = False
            X01.ColoraRettangolo = False
            StampaTestoCor(X01, e)

            CKIndiceReg += 1
            IndiceRighe = 1
            RigheY(0) = 0
            ' Same row formula as on page one, based here on the title line.
            For I As Integer = 1 To RigheValide
                RigheY(I) = CInt(Riga + (I * Altezza9) + (Altezza9 * (30 / 50)))
            Next
            CKIndiceReg += 1

            ' The name goes on row 2, unlike page one where data starts at row 1.
            IndiceRighe += 1
            X01.Nome = "EtiCognomeNome"
            X01.Testo = "Nome"
            X01.PosiX = PosiX2
            X01.PosiY = RigheY(IndiceRighe)
            X01.ColoraRettangolo = False
            X01.DisegnaRettangolo = False
            X01.AllineamentoF = StringAlignment.Near
            StampaTestoCor(X01, e)

            CKIndiceReg += 1

            ' Inherits Font9I and the Font14BI-based height from the subtitle, since neither is
            ' reset.
            X01.Nome = "CognomeNome"
            X01.Testo = C_Anagrafe.Cognome & "  " & C_Anagrafe.Nome
            X01.PosiX = PosiX3
            X01.PosiY = RigheY(IndiceRighe)
            X01.DisegnaRettangolo = True
            X01.LarghezzaF = TrasformainCentPollici(86)
            X01.Larghezza = TrasformainCentPollici(86)
            StampaTestoCor(X01, e)


        Catch ex As Exception
            ' Only shows the error; the method still returns True.
            MostraErrore(ex, "", "Stampa Inizio Report Pagina2")

        End Try

        Return True

    End Function

    ''' <summary>
    ''' Draws the footer at the bottom of the print area: a full-width ruled element, then three
    ''' notice lines, with the label "Data" and today's date beside the first one. All positions
    ''' count back from FoglioStampa.PosiYFin, so the footer moves with the print limit; it always
    ''' returns True.
    ''' </summary>
    Public Function Stampa_NotaBene(ByRef e As System.Drawing.Printing.PrintPageEventArgs) As Boolean

        Dim PosxIn As Integer = FoglioStampa.MargineSinistro
        Dim PosyFin As Integer = FoglioStampa.PosiYFin

        Dim RigaStampa As Integer = Altezza9
        ' Footer starts four rows above PosiYFin; with PosiYFin = 1000 and Altezza9 = 15 it starts
        ' at 940.
        Dim PosiYStampa As Integer = PosyFin - (4 * RigaStampa)
        Dim Riga As Integer = 1
        Dim X01 As TipoDatiStampa
        X01.Nome = "Linea"
        X01.Testo = ""
        X01.PosiX = PosxIn
        X01.PosiY = PosiYStampa
        X01.PennaRettangolo = PennaCor
        X01.ColoreRettangolo = Brushes.Black
        X01.LarghezzaF = FoglioStampa.BaseAreaStampa
        X01.Larghezza = FoglioStampa.BaseAreaStampa
        X01.DisegnaRettangolo = True
        ' Empty text with DisegnaRettangolo True and a RapportoAltezzaRiga of -1 across the full
        ' print base, used as the separator above the notices.
        X01.RapportoAltezzaRiga = -1
        X01.AllineamentoF = StringAlignment.Center

        StampaTestoCor(X01, e)
        ' Half-row step: 940 + 7.5 = 947.5, which CInt rounds to 948 (half to even).
        PosiYStampa = CInt(PosiYStampa + (0.5 * RigaStampa))
        Riga += 1
        X01.Nome = "Testo01"
        X01.Testo = "I risultati sono solo indicativi"
        X01.Font = Font9I
        X01.PennaRettangolo = PennaCor
        X01.PosiX = PosxIn
        X01.PosiY = PosiYStampa
        X01.LarghezzaF = TrasformainCentPollici(130)
        X01.Larghezza = TrasformainCentPollici(130)
        X01.DisegnaRettangolo = False
        X01.ColoraRettangolo = False
        X01.ColoreRettangolo = Brushes.Black
        X01.Coloretesto = Brushes.Black
        X01.AllineamentoF = StringAlignment.Near
        X01.RapportoAltezzaRiga = 1

        StampaTestoCor(X01, e)

        Riga += 1
        X01.Nome = "Data"
        X01.Testo = "Data"
        X01.Font = Font9
        ' "Data" label and the date at +165 share the Y of the first notice line, to its right.
        X01.PosiX = PosxIn + TrasformainCentPollici(150)
        X01.PosiY = PosiYStampa
        X01.LarghezzaF = TrasformainCentPollici(15)
        X01.Larghezza = TrasformainCentPollici(15)
        X01.DisegnaRettangolo = False
        X01.ColoraRettangolo = False
        X01.ColoreRettangolo = Brushes.Black
        X01.Coloretesto = Brushes.Black
        X01.AllineamentoF = StringAlignment.Center
        X01.RapportoAltezzaRiga = 1
        X01.PennaRettangolo = PennaCor
        StampaTestoCor(X01, e)



        Riga += 1
        X01.Nome = "Data"
        X01.Testo = Date.Now.ToShortDateString
        X01.Font = Font9I
        X01.PosiX = PosxIn + TrasformainCentPollici(165)
        X01.PosiY = PosiYStampa
        X01.LarghezzaF = TrasformainCentPollici(20)
        X01.Larghezza = TrasformainCentPollici(20)
        X01.DisegnaRettangolo = False
        X01.ColoraRettangolo = False
        X01.ColoreRettangolo = Brushes.Black
        X01.Coloretesto = Brushes.Black
        X01.AllineamentoF = StringAlignment.Near
        X01.RapportoAltezzaRiga = 1
        StampaTestoCor(X01, e)

        ' One full row down per notice line: 948, 963, 978 in the example, ending 1.5 rows above
        ' PosiYFin.
        PosiYStampa = CInt(PosiYStampa + RigaStampa)
        Riga += 1
        X01.Nome = "Testo02"
        ' Fixed wording printed on every report, whatever the data.
        X01.Testo = "I calcoli sono stati effettuati con la normativa in vigore a fine 2022"
        X01.Font = Font9I
        X01.PosiX = PosxIn
        X01.PosiY = PosiYStampa
        X01.LarghezzaF = TrasformainCentPollici(130)
        X01.Larghezza = TrasformainCentPollici(130)
        X01.DisegnaRettangolo = False
        X01.ColoraRettangolo = False
        X01.ColoreRettangolo = Brushes.Black
        X01.Coloretesto = Brushes.Black
        X01.AllineamentoF = StringAlignment.Near
        X01.RapportoAltezzaRiga = 1
        StampaTestoCor(X01, e)


        PosiYStampa = CInt(PosiYStampa + RigaStampa)
        Riga += 1
        X01.Nome = "Testo03"
        X01.Testo = "Eventuali variazioni della stessa possono rendere i dati del tutto errati"
        X01.Font = Font9I
        X01.PosiX = PosxIn
        X01.PosiY = PosiYStampa
        X01.LarghezzaF = TrasformainCentPollici(130)
        X01.Larghezza = TrasformainCentPollici(130)
        X01.DisegnaRettangolo = False
        X01.ColoraRettangolo = False
        X01.ColoreRettangolo = Brushes.Black
        X01.Coloretesto = Brushes.Black
        X01.AllineamentoF = StringAlignment.Near
        X01.RapportoAltezzaRiga = 1
        StampaTestoCor(X01, e)

        Return True
    End Function

End Class
