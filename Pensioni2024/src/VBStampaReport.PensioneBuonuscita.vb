Imports VB = Microsoft.VisualBasic
Partial Module VBStampaReport



    ''' <summary>
    ''' Fills DatiStampa with the text, position, width and alignment of every field on the pension,
    ''' TFS and TFR summary, and draws the frame lines straight onto e.Graphics. It returns True
    ''' when all fields were placed and False when the main block throws. In both cases any
    ''' placeholder rows added here are removed before returning.
    ''' </summary>
    Friend Function StampaCorpoPensioneBuonuscita(ByVal DatiStampa() As TipoDatiStampa, ByRef IndiceCor As Integer, ByRef e As System.Drawing.Printing.PrintPageEventArgs) As Boolean
        ' Cor is the index of the DatiStampa slot most recently filled. It starts at 0, and each
        ' field adds one before writing, so the fields take slots 1 to 116. DatiStampa therefore
        ' needs at least 117 elements. The array is passed ByVal, but arrays are reference types,
        ' so what is written into its elements is seen by the caller. Only ReDim of the parameter
        ' would stay local.
        Dim Cor As Integer
        Dim i As Integer
        ' The four fonts are created once per call and shared by reference among every slot that
        ' uses them. Changing one of them here restyles all the fields that point to it.
        Dim FontCorCaratteNormale As Font
        Dim FontCorCarattereCorsivo As Font
        Dim FontCorCarattereGrassetto As Font
        Dim FontCorCarattereTitolo14 As Font
        Dim PennaCorRettangolo As System.Drawing.Pen
        ' hRiga is the unit for every vertical measure below: row pitch, extra gaps, line offsets,
        ' title lift and both box heights. A larger regular font therefore spreads the whole
        ' layout and both frames together.
        Dim hRiga As Integer
        Dim IniCor As System.Drawing.Point
        ' NumRowsCor is the upper bound of PosiY, PosiYSucc and Intestazione. It also sets the
        ' outer frame height through FineCor, so changing ColonneNumero or ColonneCentimetri moves
        ' both the rows and the frame.
        Dim NumRowsCor As Integer
        Dim FineCor As Integer
        Dim ColonneNumero As Integer
        Dim Interlinea As Integer


        ' PosiY(n) is the y of layout row n, and PosiYSucc(n) is the extra space added above row
        ' n. Both must be filled before any line is drawn, because every separator and divider
        ' reads them.
        Dim PosiY() As Integer
        Dim PosiYSucc() As Integer
        Dim ColonneCentimetri As Integer

        ' Posi1 to Posi10 are computed once and shared by the frame lines and the fields. The
        ' field x positions are taken from them with small offsets added or subtracted.
        Dim Posi1 As Integer
        Dim Posi2 As Integer
        Dim Posi3 As Integer
        Dim Posi4 As Integer
        Dim Posi5 As Integer
        Dim Posi6 As Integer
        Dim Posi7 As Integer
        Dim Posi8 As Integer
        Dim Posi9 As Integer
        Dim Posi10 As Integer

        Dim InizioX1 As Integer
        Dim FineX1 As Integer
        Dim MargineSup As Integer
        Dim FineRettY As Integer
        Dim ApiciY As Integer

        ' Ini1 and Ini2 are reused for every line. Each line sets both Y values, and both X values
        ' only where its horizontal span differs from the line before.
        Dim Ini1 As Point
        Dim Ini2 As Point
        Dim DimRett As Size
        Dim RettB As Rectangle


        ' IniPosi1 to IniPosi6 form a second set of column positions, set only after the pension
        ' block has been filled.
        Dim IniPosi1 As Integer
        Dim IniPosi2 As Integer
        Dim IniPosi3 As Integer
        Dim IniPosi4 As Integer
        Dim IniPosi5 As Integer
        Dim IniPosi6 As Integer


        Dim Intestazione() As TipoDatiStampa

        ' Each flag stays True when its table already had rows on entry. It becomes False only
        ' when a placeholder row is added below, and the Finally block reads it to decide what to
        ' clear.
        Dim ControlloPensione As Boolean
        Dim ControlloTFS As Boolean
        Dim ControlloTFR As Boolean

        Dim TestoCorpo As String

        ' OrigineFoglioStampaCorpoW is the printable width. It is both boxes' width and the length
        ' of every full-width line drawn from ApiciY.
        Dim OrigineFoglioStampaCorpoW As Integer
        Dim OrigineFoglioStampaCorpo As Point

        ' OrdRiga is the PosiY index of the row the current field goes on. It usually goes up by
        ' one per printed row, but it is set outright to 21, 31 and 37 so that each block starts
        ' on the rows whose gaps and separators were prepared.
        Dim OrdRiga As Integer

        ' The regular font is used to measure hRiga. The fields default to the italic font set in
        ' the reset loop below.
        FontCorCaratteNormale = New Font("Arial", 9, FontStyle.Regular)
        FontCorCarattereCorsivo = New Font("Arial", 9, FontStyle.Italic)
        ' The emphasis font is bold and italic together, so emphasised totals and labels keep the
        ' same italic slant as the default fields.
        FontCorCarattereGrassetto = New Font("Arial", 9, FontStyle.Bold Or FontStyle.Italic)




        ' The 14-point font is used only by the two block titles, "Pensione" on row 1 and
        ' "Buonuscita" on row 21.
        FontCorCarattereTitolo14 = New Font("Arial", 14, FontStyle.Bold Or FontStyle.Italic)


        ' One pen draws the two rectangles, all the lines, and serves as every field's
        ' PennaRettangolo and PennaTesto. The Double literal 0.05 narrows to the Single width that
        ' the Pen constructor takes.
        PennaCorRettangolo = New System.Drawing.Pen(System.Drawing.Color.Black, 0.05)

        ' All vertical spacing is derived from the height of the 9-point regular font, so the
        ' layout grows or shrinks with that font.
        hRiga = FontCorCaratteNormale.Height

        ' BaseAreaStampa is read once and reused, so both boxes and the full-width lines share the
        ' same width.
        OrigineFoglioStampaCorpoW = FoglioStampa.BaseAreaStampa
        OrigineFoglioStampaCorpo = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)

        TestoCorpo = ""
        '---------------------------------------------------------------------------
        'Dimensioni Max di colonne Matrice Corpo
        ColonneCentimetri = 15

        ' ColonneNumero and ColonneCentimetri set both the number of rows prepared (their
        ' difference) and the start of row 1, which is ColonneCentimetri lines down.
        ColonneNumero = 75

        ' 75 - 15 = 60. ReDim then gives PosiY and PosiYSucc indices 0 to 60, while the layout
        ' below uses rows 1 to 37 only.
        NumRowsCor = ColonneNumero - ColonneCentimetri

        ' ReDim creates a new zero-filled array. Index 0 is never written by the loop below, so
        ' PosiY(0) stays 0.
        ReDim PosiY(NumRowsCor)

        '-------------------------------------------------------------------------------
        'GrandezzaCoordinate x y per ogni riga della pagina. vedi PosiY
        PosiY(1) = hRiga * ColonneCentimetri

        ' This is one and a half lines. Integer division drops the fraction, so hRiga = 15 gives
        ' 15 + 7 = 22.
        Interlinea = hRiga + hRiga \ 2


        ' PosiYSucc starts at zero everywhere, so only the rows set just below get extra space.
        ' All other rows sit exactly one Interlinea below the row before.
        ReDim PosiYSucc(NumRowsCor)

        ' These are extra spaces added above a row, on top of the normal spacing. Rows 7, 11, 14,
        ' 23, 27, 32 and 37 get half a line, which matches the separator lines drawn at those
        ' rows. Row 21 gets one and a half lines to split the pension block from the TFS block.
        ' Moving a group of fields to other rows means moving these gaps and their separator lines
        ' with them.
        PosiYSucc(7) = hRiga \ 2
        ' Like row 7, this half line is rounded down by integer division: hRiga = 15 gives 7, not
        ' 7.5.
        PosiYSucc(11) = hRiga \ 2
        PosiYSucc(14) = hRiga \ 2
        ' CInt rounds halves to the even number, so hRiga = 15 gives 22.5, which becomes 22. hRiga
        ' = 14 gives exactly 21.
        PosiYSucc(21) = CInt(hRiga * 1.5)
        PosiYSucc(23) = hRiga \ 2
        PosiYSucc(27) = hRiga \ 2
        PosiYSucc(32) = hRiga \ 2
        PosiYSucc(37) = hRiga \ 2

        ' Each row sits Interlinea below the previous one, plus its own extra gap. For example,
        ' with hRiga = 14: PosiY(1) = 210, Interlinea = 21, PosiY(6) = 315, and PosiY(7) = 315 +
        ' 21 + 7 = 343.
        For i = 2 To NumRowsCor
            ' The offsets add up, so a gap placed at one row shifts that row and every row after
            ' it. With hRiga = 14 the loop gives PosiY(20) = 630, PosiY(21) = 672 and PosiY(37) =
            ' 1036.
            PosiY(i) = PosiY(i - 1) + Interlinea + PosiYSucc(i)
        Next

        ' InizioX1 is the left edge that Posi1 to Posi10 and IniPosi1 to IniPosi6 are measured
        ' from. Moving it shifts every column and line together.
        InizioX1 = FoglioStampa.PosiXIn

        FineX1 = FoglioStampa.PosiXFIn

        MargineSup = FoglioStampa.MargineSuperiore
        FineRettY = FoglioStampa.LimiteStampaInferiore

        ' Despite its name, ApiciY holds the left x edge of the printable area. Every full-width
        ' horizontal line below starts there.
        ApiciY = CInt(InizioX1)

        ' These are column x positions, each an offset from the left edge converted by
        ' TrasformainCentPollici. Amount boxes are placed 21 units left of a column with a width
        ' of 20, so their right edge falls just short of that column.
        Posi1 = CInt(InizioX1 + TrasformainCentPollici(2))


        Posi2 = CInt(InizioX1 + TrasformainCentPollici(27))


        Posi3 = CInt(InizioX1 + TrasformainCentPollici(40))

        Posi4 = CInt(InizioX1 + TrasformainCentPollici(50))

        Posi5 = CInt(InizioX1 + TrasformainCentPollici(100))

        Posi6 = CInt(InizioX1 + TrasformainCentPollici(120))

        ' Posi7 holds both block titles and the row 6 "importi finali" heading. In the TFS and TFR
        ' blocks it also holds the intermediate results that are not carried into the total
        ' column.
        Posi7 = CInt(InizioX1 + TrasformainCentPollici(137))

        ' Posi8 anchors the pension block's final-amount column. Its boxes are placed 21 units to
        ' its left, as is the yearly figure on row 10.
        Posi8 = CInt(InizioX1 + TrasformainCentPollici(157))

        ' Posi9 places no field. It only anchors the two vertical dividers, which are drawn 5
        ' units to its right.
        Posi9 = CInt(InizioX1 + TrasformainCentPollici(160))

        ' Posi10 anchors the total column. Totale Lordo Iniziale (monthly), Totale Lordo, Totale
        ' Netto, Buonuscita Lorda, the TFS tax, TFS Netto, TFR Lordo, TFR netto and the grand
        ' total are all placed at Posi10 minus 21.
        Posi10 = CInt(InizioX1 + TrasformainCentPollici(190))

        '--------------------------------------------------------------------------------------

        IniCor = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn + (hRiga * 13) - (hRiga \ 2))
        ' NumRowsCor - 28 is 32, so the outer frame is 32 lines tall. It starts half a line less
        ' than 13 lines below PosiYIn; with hRiga = 14 it begins 175 below PosiYIn and is 448
        ' tall. Its height comes from hRiga alone, not from PosiY.
        FineCor = hRiga * (NumRowsCor - 28)
        DimRett = New Size(OrigineFoglioStampaCorpoW, FineCor)
        RettB = New Rectangle(IniCor, DimRett)
        ' The frame and all the lines below are drawn onto the page before any data table is read.
        ' They are therefore already on the page even when the function later returns False.
        e.Graphics.DrawRectangle(PennaCorRettangolo, RettB)

        'Quadratone di bordo

        Ini1 = New Point(CInt(Posi9 + TrasformainCentPollici(5)), PosiY(5) - (hRiga \ 3))
        ' hRiga * 1.5 is a Double, so CInt is needed to build the Point. Its rounding applies when
        ' hRiga is odd.
        Ini2 = New Point(CInt(Posi9 + TrasformainCentPollici(5)), CInt((PosiY(20) + (hRiga * 1.5))))

        ' This is the vertical divider of the pension block, five units right of Posi9. It runs
        ' from just above row 5 to one and a half lines below row 20, the Totale Netto row.
        e.Graphics.DrawLine(PennaCorRettangolo, Ini1, Ini2)

        ' This is the same y as the divider's top, so this horizontal line meets the divider's
        ' upper end exactly.
        Ini1.Y = PosiY(5) - (hRiga \ 3)
        Ini2.Y = Ini1.Y

        Ini1.X = ApiciY
        Ini2.X = CInt(Ini1.X + OrigineFoglioStampaCorpoW)
        ' This is a full-width line just above row 5 (Anni Utili). The next line, above row 6,
        ' stops at the divider. PosiYSucc(6) is zero, so subtracting it does not move that line.
        e.Graphics.DrawLine(PennaCorRettangolo, Ini1, Ini2)

        Ini1.Y = PosiY(6) - PosiYSucc(6) - (hRiga \ 3)
        Ini2.Y = CInt(Ini1.Y)

        Ini1.X = ApiciY
        ' This end point is the divider's x, so this line covers only the part of the block left
        ' of the divider.
        Ini2.X = CInt(Posi9 + TrasformainCentPollici(5))

        e.Graphics.DrawLine(PennaCorRettangolo, Ini1, Ini2)

        ' Subtracting the extra gap puts the separator where the row would sit without it. The
        ' half line of space then lies between the line and the text of row 11 (Aggiunta legge
        ' 336/70). Row 14 (Detrazione Personale) works the same way.
        Ini1.Y = CInt(PosiY(11) - PosiYSucc(11))
        Ini2.Y = Ini1.Y

        ' The X span is reset to full width here, because the previous line stopped at the
        ' divider.
        Ini1.X = ApiciY
        Ini2.X = CInt(Ini1.X + OrigineFoglioStampaCorpoW)
        e.Graphics.DrawLine(PennaCorRettangolo, Ini1, Ini2)

        ' Only Y changes. The full-width X span set for the line above row 11 is reused.
        Ini1.Y = CInt(PosiY(14) - PosiYSucc(14))
        Ini2.Y = Ini1.Y

        e.Graphics.DrawLine(PennaCorRettangolo, Ini1, Ini2)


        ' The frame rectangle's x and width are reused for the TFS/TFR box. It is 29 lines tall
        ' and starts one line above row 21, so the Buonuscita title, raised half a line, falls
        ' inside it.
        RettB.Height = hRiga * 29

        ' With hRiga = 14 the box runs from 658 to 1064. Row 37 starts at 1036, so the grand total
        ' stays inside it.
        RettB.Y = CInt(PosiY(21) - hRiga)
        ' RettB keeps the X and Width it had for the outer frame. Only Y and Height were changed.
        e.Graphics.DrawRectangle(PennaCorRettangolo, RettB)


        ' The separators above rows 23, 27, 32 and 37 sit half a line above their row, which
        ' equals the extra gap those rows get in PosiYSucc.
        Ini1.Y = PosiY(23) - (hRiga \ 2)
        Ini2.Y = Ini1.Y

        Ini1.X = ApiciY
        Ini2.X = CInt(Ini1.X + OrigineFoglioStampaCorpoW)
        e.Graphics.DrawLine(PennaCorRettangolo, Ini1, Ini2)

        ' With hRiga = 14 the four separators fall at 714, 805, 917 and 1029, each 7 above rows
        ' 23, 27, 32 and 37.
        Ini1.Y = PosiY(27) - (hRiga \ 2)
        Ini2.Y = Ini1.Y

        Ini1.X = ApiciY
        Ini2.X = CInt(Ini1.X + OrigineFoglioStampaCorpoW)
        e.Graphics.DrawLine(PennaCorRettangolo, Ini1, Ini2)

        Ini1.Y = PosiY(32) - (hRiga \ 2)
        Ini2.Y = Ini1.Y

        Ini1.X = ApiciY
        Ini2.X = CInt(Ini1.X + OrigineFoglioStampaCorpoW)
        e.Graphics.DrawLine(PennaCorRettangolo, Ini1, Ini2)

        Ini1.Y = PosiY(37) - (hRiga \ 2)
        Ini2.Y = Ini1.Y

        Ini1.X = ApiciY
        Ini2.X = CInt(Ini1.X + OrigineFoglioStampaCorpoW)
        e.Graphics.DrawLine(PennaCorRettangolo, Ini1, Ini2)

        ' This is the vertical divider of the TFS and TFR blocks. It runs from the separator above
        ' row 23 to one and a half lines below row 36 (TFR netto). That end point is where the
        ' separator above row 37 lies, so the Importo Netto row is not crossed.
        Ini1.Y = PosiY(23) - (hRiga \ 2)
        ' hRiga * 1.5 is a Double, so CInt rounds the sum. With hRiga = 14 this divider runs from
        ' 714 to 1029.
        Ini2.Y = CInt(PosiY(36) + (hRiga * 1.5))


        Ini1.X = CInt(Posi9 + TrasformainCentPollici(5))
        Ini2.X = Ini1.X

        e.Graphics.DrawLine(PennaCorRettangolo, Ini1, Ini2)

        ReDim Intestazione(NumRowsCor)

        ' Intestazione gets one framed, centred entry per row from 1 to 40, with text i at Posi8
        ' and PosiY(i). Index 40 fits, because ReDim gave it indices up to NumRowsCor, which is
        ' 60.
        For i = 1 To 40
            With Intestazione(i)
                .Font = FontCorCaratteNormale
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCorRettangolo
                .PennaTesto = PennaCorRettangolo
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True

                .RapportoAltezzaRiga = 1
                .Larghezza = CInt(TrasformainCentPollici(20))
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .AllineamentoF = StringAlignment.Center
                .Testo = i.ToString
                .PosiX = Posi8

                .PosiY = PosiY(i)

            End With
        Next

        ' Resets every slot from 1 upward to the default field look: 9-point italic, no frame,
        ' width 20, left alignment. The fields below set only what differs, so a field that sets
        ' no font prints in this italic. Slot 0 is neither reset nor filled.
        For i = 1 To DatiStampa.Count - 1

            ' Only style, frame, width and alignment are reset. Testo, Nome, PosiX and PosiY are
            ' not, so slots above 116 keep whatever they held before.
            With DatiStampa(i)
                .Font = FontCorCarattereCorsivo
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCorRettangolo
                .PennaTesto = PennaCorRettangolo
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                ' Frames are off by default. Labels rely on this, and each value box turns
                ' DisegnaRettangolo back on itself.
                .DisegnaRettangolo = False

                .RapportoAltezzaRiga = 1
                ' The default width is 20 units. Fields that set no width, such as "Anni Utili:",
                ' "perc." and "importi finali", print in a box of this size.
                .Larghezza = CInt(TrasformainCentPollici(20))
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                ' Near is the default. Amount boxes switch to Far so their digits line up on the
                ' right, and operators such as "-" and "/12 * " keep Near.
                .AllineamentoF = StringAlignment.Near

            End With
        Next i


        'Controllo inserimento Dati
        Cor = 0
        ' OrdRiga is then set outright to 2, 3, 4 and 5 for the header rows. From row 6 onward it
        ' only goes up by one.
        OrdRiga = 1

        ControlloPensione = True
        ControlloTFS = True
        ControlloTFR = True
        ' An empty table gets one blank row, so the Rows(0) reads below always find a row. Setting
        ' the flag to False marks that table for clearing in the Finally block. Each table has its
        ' own Try, so a failure here is only reported. The later Rows(0) read then throws inside
        ' the main block, and the function returns False.
        Try 'Creo una riga predefinita

            ' NewPensioneRow only builds the row. AddPensioneRow puts it into the table, so that
            ' Rows(0) finds it later. Its columns hold their schema defaults, or DBNull where the
            ' schema sets none.
            If DsPensione.Pensione.Rows.Count = 0 Then
                ' The flag is set before the row is added. If AddPensioneRow throws, the Finally
                ' block still clears the table.
                ControlloPensione = False
                Dim rnew As DataRow = DsPensione.Pensione.NewPensioneRow
                DsPensione.Pensione.AddPensioneRow(rnew)
            End If

        Catch ex As Exception
            MostraErrore(ex, "Crea Riga Predefinta Pensione - Stampa", "")
        End Try

        Try 'Creo una riga predefinita

            ' The TFS placeholder follows the same steps as the pension one, with its own flag and
            ' its own error message.
            If DsResoconti.TFS.Rows.Count = 0 Then
                ControlloTFS = False
                Dim rnew As DataRow = DsResoconti.TFS.NewTFSRow
                DsResoconti.TFS.AddTFSRow(rnew)
            End If

        Catch ex As Exception
            MostraErrore(ex, "Crea Riga Predefinta TFS - Stampa", "")
        End Try


        Try 'Creo una riga predefinita

            ' Unlike the other two placeholders, the TFR one also gets a value: its CodiceDipende
            ' column is set from DatiAnagrafe.CodiceDipende.
            If DsResoconti.TFR.Rows.Count = 0 Then
                ' The flag goes False before the row is built, so a failure in NewTFRRow or in
                ' setting CodiceDipende still leads to clearing in the Finally block.
                ControlloTFR = False
                Dim rnew As DataRow = DsResoconti.TFR.NewTFRRow
                rnew.Item("CodiceDipende") = DatiAnagrafe.CodiceDipende
                DsResoconti.TFR.AddTFRRow(rnew)
            End If

        Catch ex As Exception
            MostraErrore(ex, "Crea Riga Predefinta TFR - Stampa", "")
        End Try


        ' Cor is the last DatiStampa slot filled, so the first field lands at index 1. Each field
        ' takes the next slot and stores its slot number in .Nome. DatiStampa must have more slots
        ' than the highest Cor reached; otherwise the out-of-range error is caught below and the
        ' function returns False. OrdRiga is the row index into PosiY.
        Try

            Dim pensrow As DataRow

            ' Only the first row is read. Rows after it never reach the print.
            pensrow = DsPensione.Tables("Pensione").Rows(0)


            ' Row 1 holds the "Pensione" title in the 14-point title font, placed at Posi7.
            Cor = Cor + 1

            ' DatiStampa(Cor) is an array element, so the With block writes into the element
            ' itself. Cor is 1 here.
            With DatiStampa(Cor)
                .Font = FontCorCarattereTitolo14

                ' Nome holds the slot number as text, "1" here, "116" for the last field. It is
                ' not a column name.
                .Nome = Cor.ToString

                .Testo = "Pensione"
                .PosiX = Posi7
                .PosiY = PosiY(OrdRiga)

                .DisegnaRettangolo = False
                .LarghezzaF = CInt(TrasformainCentPollici(30))
                .Larghezza = CInt(TrasformainCentPollici(30))
            End With

            Cor = Cor + 1
            OrdRiga = 2
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                .Testo = "Data Pensione:"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .DisegnaRettangolo = False
                ' This label is 25 wide, while its value starts at Posi2. The label text has to
                ' fit in that span to stay clear of the date.
                .LarghezzaF = CInt(TrasformainCentPollici(25))
                .Larghezza = CInt(TrasformainCentPollici(25))

            End With

            Cor = Cor + 1

            ' DataPensione must hold a date. Any other value, including a blank placeholder, makes
            ' this conversion throw, which ends the whole body with False.
            Dim DataPens As Date = CType(pensrow.Item("DataPensione"), Date)

            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' ToLongDateString uses the current culture's long date pattern, so the wording of
                ' the date follows the machine's settings.
                .Testo = DataPens.ToLongDateString

                .PosiX = Posi2

                .PosiY = PosiY(OrdRiga)

                .LarghezzaF = CInt(TrasformainCentPollici(70))
                .Larghezza = CInt(TrasformainCentPollici(70))
                .AllineamentoF = StringAlignment.Near
            End With


            Cor = Cor + 1
            OrdRiga = 3

            With DatiStampa(Cor)

                .Nome = Cor.ToString

                .Testo = "Tipo Pensione"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(25))
                .Larghezza = CInt(TrasformainCentPollici(25))

                .DisegnaRettangolo = False

            End With

            Cor = Cor + 1

            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' TipoPensione is assigned as a raw Object and relies on implicit conversion to
                ' String. Tipocalcolo below uses ToString instead, which turns a DBNull value into
                ' an empty string.
                .Testo = pensrow.Item("TipoPensione")

                .PosiX = Posi2

                .PosiY = PosiY(OrdRiga)

                ' Both row-3 and row-4 values are 150 wide and left-aligned, starting at Posi2.
                .LarghezzaF = CInt(TrasformainCentPollici(150))
                .Larghezza = CInt(TrasformainCentPollici(150))
                .AllineamentoF = StringAlignment.Near

            End With


            Cor = Cor + 1
            OrdRiga = 4
            With DatiStampa(Cor)

                .Nome = Cor.ToString
                .Testo = "Tipo Calcolo"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(25))
                .Larghezza = CInt(TrasformainCentPollici(25))

                .DisegnaRettangolo = False

            End With

            Cor = Cor + 1

            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' DBNull.ToString returns an empty string, so a missing Tipocalcolo prints blank
                ' instead of throwing.
                .Testo = pensrow.Item("Tipocalcolo").ToString

                .PosiX = Posi2

                .PosiY = PosiY(OrdRiga)

                .LarghezzaF = CInt(TrasformainCentPollici(150))
                .Larghezza = CInt(TrasformainCentPollici(150))
                .AllineamentoF = StringAlignment.Near

            End With

            Cor = Cor + 1
            OrdRiga = 5
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' No width is set, so this label keeps the reset width of 20. The years value is
                ' placed 15 units right of Posi1.
                .Testo = "Anni Utili:"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .DisegnaRettangolo = False

            End With

            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString


                ' "###" forces no digit, so a value of zero prints as an empty string. The same
                ' applies to every year and month count formatted this way below.
                .Testo = Format(pensrow.Item("AnniPensione"), "###")
                .PosiX = Posi1 + TrasformainCentPollici(15)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(5))
                .Larghezza = CInt(TrasformainCentPollici(5))
                .AllineamentoF = StringAlignment.Near
            End With

            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString


                .Testo = "Mesi Utili:"
                .PosiX = Posi2
                .PosiY = PosiY(OrdRiga)
                ' "Mesi Utili:" is 16 wide, and its value starts at Posi2 + 15.
                .LarghezzaF = CInt(TrasformainCentPollici(16))
                .Larghezza = CInt(TrasformainCentPollici(16))

            End With

            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                .Testo = Format(pensrow.Item("MesiPensione"), "###")
                .PosiX = Posi2 + TrasformainCentPollici(15)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(5))
                .Larghezza = CInt(TrasformainCentPollici(5))
                .AllineamentoF = StringAlignment.Near


            End With

            ' Row 6 holds the headings of the three-column block that follows: reference amount,
            ' percentage and final amount.
            OrdRiga = OrdRiga + 1
            'Colonna Importi Riferimento

            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                .Testo = "Importi di riferimento"
                ' The heading starts at the same x as the reference amount boxes below it (Posi5 -
                ' 21) and is left-aligned, so it begins where they begin.
                .PosiX = Posi5 - TrasformainCentPollici(21)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(40))
                .Larghezza = CInt(TrasformainCentPollici(40))
                .DisegnaRettangolo = False
                .AllineamentoF = StringAlignment.Near
            End With

            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                .Testo = "perc."
                ' "perc." uses the reset width of 20 and is centred. It starts 4 units left of
                ' Posi6, where the 11-wide percentage boxes begin.
                .PosiX = Posi6 - TrasformainCentPollici(4)
                .PosiY = PosiY(OrdRiga)
                .DisegnaRettangolo = False
                .AllineamentoF = StringAlignment.Center
            End With

            Cor = Cor + 1

            With DatiStampa(Cor)

                .Nome = Cor.ToString

                .Testo = "importi finali"
                ' The heading for final amounts sits at Posi7 with the reset width of 20.
                .PosiX = Posi7
                .PosiY = PosiY(OrdRiga)
                .DisegnaRettangolo = False
                .AllineamentoF = StringAlignment.Center


            End With
            ' Row 7 is the first of the three amount rows. It also carries the half-line gap and
            ' the separator drawn above it.
            OrdRiga = OrdRiga + 1



            Cor = Cor + 1


            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' The description labels in the amount rows are 45 wide at Posi1, clear of the
                ' reference column.
                .Testo = "Stip. finale riferito al 1992"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(45))
                .Larghezza = CInt(TrasformainCentPollici(45))

            End With

            Cor = Cor + 1

            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' Rows 7 to 9, 11 and 12 use three columns. The reference amount ends left of
                ' Posi5, the percentage sits at Posi6, and the final amount ends left of Posi8.
                ' "#,###.#0" always prints two decimals with the current culture's separators,
                ' e.g. 1234.5 becomes 1,234.50. A value below one has no integer digit, so zero
                ' prints as .00.
                .Testo = Format(pensrow.Item("StipendioFinaleQuotaAMensile"), "#,###.#0")
                .PosiX = Posi5 - TrasformainCentPollici(21)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With

            Cor = Cor + 1

            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' "####.#0" always prints two decimals but forces no integer digit: 80 prints as
                ' 80.00, and 0.5 prints as .50.
                .Testo = Format(pensrow.Item("PercentualeQuotaA"), "####.#0")
                .PosiX = Posi6
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(11))
                .Larghezza = CInt(TrasformainCentPollici(11))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With

            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                .Testo = Format(pensrow.Item("ImpPensQuotaAMensile"), "#,###.#0")
                ' The final amount for each quota goes in the Posi8 column. The Posi10 column is
                ' kept for block totals.
                .PosiX = Posi8 - TrasformainCentPollici(21)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            OrdRiga = OrdRiga + 1

            Cor = Cor + 1


            With DatiStampa(Cor)

                .Nome = Cor.ToString

                .Testo = "Stip. medio ultimo periodo"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(45))
                .Larghezza = CInt(TrasformainCentPollici(45))

            End With

            Cor = Cor + 1

            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' Quota B prints in the same three columns as quota A, with the same formats.
                .Testo = Format(pensrow.Item("StipendioMedioQuotaBMensile"), "#,###.#0")
                .PosiX = Posi5 - TrasformainCentPollici(21)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With

            Cor = Cor + 1

            With DatiStampa(Cor)

                .Nome = Cor.ToString

                .Testo = Format(pensrow.Item("PercentualeQuotaB"), "####.#0")
                .PosiX = Posi6
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(11))
                .Larghezza = CInt(TrasformainCentPollici(11))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                .Testo = Format(pensrow.Item("ImpPensQuotaBMensile"), "#,###.#0")
                .PosiX = Posi8 - TrasformainCentPollici(21)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far


            End With
            OrdRiga = OrdRiga + 1

            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                .Testo = "Contributivo"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(45))
                .Larghezza = CInt(TrasformainCentPollici(45))

            End With

            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' The contributory row prints its reference amount from
                ' ImpMontanteContributivoMensile and its result from ImpPensContributivoMensile.
                .Testo = Format(pensrow.Item("ImpMontanteContributivoMensile"), "#,###.#0")
                .PosiX = Posi5 - TrasformainCentPollici(21)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With

            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                .Testo = Format(pensrow.Item("PercentualeContributivo"), "####.#0")
                .PosiX = Posi6
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(11))
                .Larghezza = CInt(TrasformainCentPollici(11))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                .Testo = Format(pensrow.Item("ImpPensContributivoMensile"), "#,###.#0")
                .PosiX = Posi8 - TrasformainCentPollici(21)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With
            OrdRiga = OrdRiga + 1
            Cor = Cor + 1
            With DatiStampa(Cor)
                .Font = FontCorCarattereGrassetto
                .Nome = Cor.ToString

                ' The 156-wide label spans the row, and the yearly and monthly boxes at Posi8 - 21
                ' and Posi10 - 21 share its y. The underscores fill the span between the text and
                ' those boxes.
                .Testo = "Totale Lordo Iniziale ______________________________________________________"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(156))
                .Larghezza = CInt(TrasformainCentPollici(156))

            End With

            Cor = Cor + 1

            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' The Posi8 column shows the yearly figure, twelve times the monthly
                ' ImpPensioneTotaleLorda printed at Posi10. For example, 1,500.00 a month shows
                ' here as 18,000.00. The multiplication needs a numeric value in that column.
                .Testo = Format(pensrow.Item("ImpPensioneTotaleLorda") * 12, "#,###.#0")
                .PosiX = Posi8 - TrasformainCentPollici(21)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With

            Cor = Cor + 1

            With DatiStampa(Cor)
                ' Only the monthly total in the Posi10 column is bold. The yearly figure at Posi8
                ' keeps the italic default.
                .Font = FontCorCarattereGrassetto


                .Nome = Cor.ToString

                .Testo = Format(pensrow.Item("ImpPensioneTotaleLorda"), "#,###.#0")
                .PosiX = Posi10 - TrasformainCentPollici(21)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            OrdRiga = OrdRiga + 1
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' Row 11 uses the same three-column layout as rows 7 to 9, with ImpBaseOrfani,
                ' PercentualeOrfani and ImpAggiuntaOrfani.
                .Testo = "Aggiunta legge 336/70"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(45))
                .Larghezza = CInt(TrasformainCentPollici(45))

            End With
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                .Testo = Format(pensrow.Item("ImpBaseOrfani"), "#,###.#0")
                .PosiX = Posi5 - TrasformainCentPollici(21)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With

            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' Unlike the Detrazioni row below, this percentage uses "####.#0", so zero prints
                ' as .00 instead of nothing.
                .Testo = Format(pensrow.Item("PercentualeOrfani"), "####.#0")
                .PosiX = Posi6
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(11))
                .Larghezza = CInt(TrasformainCentPollici(11))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With

            Cor = Cor + 1

            With DatiStampa(Cor)

                .Nome = Cor.ToString

                .Testo = Format(pensrow.Item("ImpAggiuntaOrfani"), "#,###.#0")
                .PosiX = Posi8 - TrasformainCentPollici(21)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            OrdRiga = OrdRiga + 1
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                .Testo = "Detrazioni"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(45))
                .Larghezza = CInt(TrasformainCentPollici(45))

            End With
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' "#,###.##" does not force decimals, so 12.5 prints as 12.5 and zero prints as an
                ' empty string. This applies to all amounts formatted this way here and in the
                ' rows below.
                .Testo = Format(pensrow.Item("ImpBaseDetrazioni"), "#,###.##")
                .PosiX = Posi5 - TrasformainCentPollici(21)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            Cor = Cor + 1

            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' The Detrazioni percentage uses "####.##". Zero gives an empty box, and a whole
                ' number prints with no decimals.
                .Testo = Format(pensrow.Item("PercentualeDetrazioni"), "####.##")
                .PosiX = Posi6
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(11))
                .Larghezza = CInt(TrasformainCentPollici(11))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                .Testo = Format(pensrow.Item("ImpDetrazioni"), "#,###.##")
                .PosiX = Posi8 - TrasformainCentPollici(21)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            OrdRiga = OrdRiga + 1
            Cor = Cor + 1
            With DatiStampa(Cor)
                .Font = FontCorCarattereGrassetto
                .Nome = Cor.ToString

                ' Row 13 is a total row. Its only value is in the Posi10 column; there is no
                ' yearly figure at Posi8.
                .Testo = "Totale Lordo _______________________________________________________________________________________________"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(156))
                .Larghezza = CInt(TrasformainCentPollici(156))

            End With


            Cor = Cor + 1

            With DatiStampa(Cor)
                .Font = FontCorCarattereGrassetto


                .Nome = Cor.ToString

                ' The Totale Lordo figure is ImpPensioneTotaleRidotta as read from the row.
                ' Nothing here adds up the rows above it.
                .Testo = Format(pensrow.Item("ImpPensioneTotaleRidotta"), "#,###.#0")
                .PosiX = Posi10 - TrasformainCentPollici(21)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            OrdRiga = OrdRiga + 1
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' Rows 14 to 19 each print a label and one amount in the Posi8 column, with no
                ' reference amount or percentage.
                .Testo = "Detrazione Personale"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(45))
                .Larghezza = CInt(TrasformainCentPollici(45))

            End With

            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' DetLavDip uses "#,###.#0", so zero prints as .00. DetConiuge and DetFigli below
                ' use "#,###.##" and print nothing for zero.
                .Testo = Format(pensrow.Item("DetLavDip"), "#,###.#0")
                .PosiX = Posi8 - TrasformainCentPollici(21)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            OrdRiga = OrdRiga + 1
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                .Testo = "Detrazione Coniuge a carico"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(45))
                .Larghezza = CInt(TrasformainCentPollici(45))

            End With
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                .Testo = Format(pensrow.Item("DetConiuge"), "#,###.##")
                .PosiX = Posi8 - TrasformainCentPollici(21)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            OrdRiga = OrdRiga + 1
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                .Testo = "Detrazioni figli a carico"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(45))
                .Larghezza = CInt(TrasformainCentPollici(45))
            End With
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                .Testo = Format(pensrow.Item("DetFigli"), "#,###.##")
                .PosiX = Posi8 - TrasformainCentPollici(21)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            OrdRiga = OrdRiga + 1
            Cor = Cor + 1
            With DatiStampa(Cor)
                .Nome = Cor.ToString

                ' Detrazioni altri familiari is the first of the three rows formatted by
                ' AggiornaValoreTesto instead of Format.
                .Testo = "Detrazioni altri familiari"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(45))
                .Larghezza = CInt(TrasformainCentPollici(45))

            End With
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' These three values, DetAltriFam, IrpefSuPens and IrpefRegionale, get their text
                ' through AggiornaValoreTesto instead of Format.
                AggiornaValoreTesto(pensrow.Item("DetAltriFam"), .Testo, 0, -1)
                .PosiX = Posi8 - TrasformainCentPollici(21)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            OrdRiga = OrdRiga + 1
            Cor = Cor + 1

            With DatiStampa(Cor)

                .Nome = Cor.ToString

                .Testo = "IRPEF lorda"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(45))
                .Larghezza = CInt(TrasformainCentPollici(45))

            End With
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' Predefinito is passed as the number 0, which becomes the string "0". So a value
                ' above 100000 prints "0" unless its default text is longer than five characters,
                ' in which case it prints "INF". A value of 45.678 falls in the 1 to 100 range and
                ' prints as 45.68, and 1234.5 prints as 1,235.
                AggiornaValoreTesto(pensrow.Item("IrpefSuPens"), .Testo, 0, -1)
                .PosiX = Posi8 - TrasformainCentPollici(21)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With
            OrdRiga = OrdRiga + 1
            Cor = Cor + 1

            With DatiStampa(Cor)

                .Nome = Cor.ToString

                .Testo = "IRPEF Regionale"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(45))
                .Larghezza = CInt(TrasformainCentPollici(45))

            End With
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' The column value is converted to Single before the call. A value that cannot
                ' convert throws here, in the main block, not inside AggiornaValoreTesto's own
                ' handler. The Boolean that AggiornaValoreTesto returns is not checked.
                AggiornaValoreTesto(pensrow.Item("IrpefRegionale"), .Testo, 0, -1)
                .PosiX = Posi8 - TrasformainCentPollici(21)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With
            OrdRiga = OrdRiga + 1
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Font = FontCorCarattereGrassetto

                .Nome = Cor.ToString

                ' Totale Netto closes the pension block on row 20, where the pension divider ends
                ' one and a half lines below.
                .Testo = "Totale Netto _______________________________________________________________________________________________"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(156))
                .Larghezza = CInt(TrasformainCentPollici(156))

            End With
            Cor = Cor + 1
            With DatiStampa(Cor)
                .Font = FontCorCarattereGrassetto


                .Nome = Cor.ToString

                ' ImpPensioneNetta is printed as read. It is not computed from the gross amount
                ' and the IRPEF rows.
                .Testo = Format(pensrow.Item("ImpPensioneNetta"), "#,###.#0")
                .PosiX = Posi10 - TrasformainCentPollici(21)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            ' The TFS block always starts at row 21, whatever row the pension block ended on. Row
            ' 21 carries the one-and-a-half-line gap and sits inside the box drawn above. The
            ' pension block ends on row 20, so the two match. The title is raised half a line into
            ' that gap.
            OrdRiga = 21

            ' This slot, 54, is claimed here, and the Buonuscita title fills it after the IniPosi
            ' positions and TfsRow are set.
            Cor = Cor + 1

            ' This second set of column positions is used only by the TFS and TFR rows. There,
            ' each row prints its operands and operators as a small formula.
            IniPosi1 = CInt(InizioX1 + TrasformainCentPollici(55))
            ' These columns lay out the TFS and TFR formula rows. They are set here, after the
            ' pension block, which uses only Posi1 to Posi10.
            IniPosi2 = CInt(InizioX1 + TrasformainCentPollici(76))
            IniPosi3 = CInt(InizioX1 + TrasformainCentPollici(107))
            IniPosi4 = CInt(InizioX1 + TrasformainCentPollici(125))
            IniPosi5 = CInt(InizioX1 + TrasformainCentPollici(150))
            IniPosi6 = CInt(InizioX1 + TrasformainCentPollici(160))

            'Calcolo TFS

            Dim TfsRow As DataRow

            ' As with the pension row, only the first TFS row is read, and the placeholder added
            ' earlier makes sure there is one.
            TfsRow = DsResoconti.Tables("TFS").Rows(0)


            With DatiStampa(Cor)
                .Font = FontCorCarattereTitolo14
                .Nome = Cor.ToString

                .Testo = "Buonuscita"
                .PosiX = Posi7
                ' With hRiga = 14 the title sits at 672 - 7 = 665, inside the box whose top is at
                ' 658.
                .PosiY = PosiY(OrdRiga) - (hRiga \ 2)
                .LarghezzaF = CInt(TrasformainCentPollici(30))
                .Larghezza = CInt(TrasformainCentPollici(30))
            End With

            OrdRiga = OrdRiga + 1
            Cor = Cor + 1

            'Colonna 1


            With DatiStampa(Cor)


                .Nome = Cor.ToString

                ' This label sets no width, so it keeps the reset width of 20.
                .Testo = "Anni Utili:"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)

            End With

            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                .Testo = Format(TfsRow.Item("AnniTFS"), "###")
                .PosiX = Posi1 + TrasformainCentPollici(15)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(5))
                .Larghezza = CInt(TrasformainCentPollici(5))
                .AllineamentoF = StringAlignment.Near
            End With

            Cor = Cor + 1

            With DatiStampa(Cor)


                .Nome = Cor.ToString

                ' Row 22 puts four label-and-count pairs on one line: years, pre-role years, role
                ' years and conventional months.
                .Testo = "Anni Preruolo:"
                .PosiX = Posi2
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(22))
                .Larghezza = CInt(TrasformainCentPollici(22))

            End With
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString


                .Testo = Format(TfsRow.Item("AnniPreruoloRiscattati"), "###")
                .PosiX = Posi2 + TrasformainCentPollici(22)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(5))
                .Larghezza = CInt(TrasformainCentPollici(5))
                .AllineamentoF = StringAlignment.Near
            End With

            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString


                ' "Anni Ruolo:" is placed from Posi4, not from Posi3, with its count at Posi4 +
                ' 28.
                .Testo = "Anni Ruolo:"
                .PosiX = Posi4 + TrasformainCentPollici(10)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .AllineamentoF = StringAlignment.Near

            End With
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString
                .Testo = Format(TfsRow.Item("AnniRuolo"), "###")
                .PosiX = Posi4 + TrasformainCentPollici(28)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(5))
                .Larghezza = CInt(TrasformainCentPollici(5))
                .AllineamentoF = StringAlignment.Near

            End With

            Cor = Cor + 1

            With DatiStampa(Cor)

                .Nome = Cor.ToString
                .Testo = "Mesi Convenzionali"
                ' The conventional months label is 30 wide at Posi5, and its count is at Posi5 +
                ' 35.
                .PosiX = Posi5
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(30))
                .Larghezza = CInt(TrasformainCentPollici(30))
                .AllineamentoF = StringAlignment.Near
            End With
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString
                .Testo = Format(TfsRow.Item("MesiConvenzionali"), "###")
                .PosiX = Posi5 + TrasformainCentPollici(35)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(5))
                .Larghezza = CInt(TrasformainCentPollici(5))
                .AllineamentoF = StringAlignment.Near
            End With
            OrdRiga = OrdRiga + 1
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' Row 23 shows the reference salary, the printed factors and StipendioUtile as one
                ' line of a formula.
                .Testo = "Stipendio Riferimento"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(45))
                .Larghezza = CInt(TrasformainCentPollici(45))

            End With
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' StipendioBase opens the formula at IniPosi2, framed and right-aligned like the
                ' other amounts.
                .Testo = Format(TfsRow.Item("StipendioBase"), "#,###.#0")
                .PosiX = IniPosi2
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With

            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' These factors are fixed text and are only printed. The StipendioUtile figure
                ' beside them is read from the row, so this label does not follow any change in
                ' the calculation.
                .Testo = "* 0,8 *13/12"
                ' The factor text box starts 9 units left of IniPosi3 and is left-aligned.
                .PosiX = IniPosi3 - TrasformainCentPollici(9)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Near
            End With

            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' The row 23 result is StipendioUtile as read from the row. It is the same value
                ' that opens rows 24 and 25.
                .Testo = Format(TfsRow.Item("StipendioUtile"), "#,###.#0")
                .PosiX = Posi7
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

            End With
            OrdRiga = OrdRiga + 1

            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' Row 24 prints StipendioUtile, "/12 * ", AnniRuolo and BuonuscitaAnniRuolo, from
                ' left to right.
                .Testo = "Quota TFS Ruolo"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(45))
                .Larghezza = CInt(TrasformainCentPollici(45))

            End With

            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString
                .Testo = Format(TfsRow.Item("StipendioUtile"), "#,###.#0")
                .PosiX = IniPosi2
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With

            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString
                ' Each quota row prints StipendioUtile / 12 * years = result. The ruolo row uses
                ' AnniRuolo and BuonuscitaAnniRuolo, and the next row uses AnniTFS and
                ' BuonuscitaLorda.
                .Testo = "/12 * "
                ' The operator box is 8 wide and ends where the years box at IniPosi3 begins. It
                ' keeps the reset Near alignment.
                .PosiX = IniPosi3 - TrasformainCentPollici(9)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(8))
                .Larghezza = CInt(TrasformainCentPollici(8))
                .DisegnaRettangolo = True

            End With
            Cor = Cor + 1

            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' The years count uses "###", so zero years prints an empty box in the middle of
                ' the formula.
                .Testo = Format(TfsRow.Item("AnniRuolo"), "###")
                .PosiX = IniPosi3
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(5))
                .Larghezza = CInt(TrasformainCentPollici(5))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Near
            End With
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' BuonuscitaAnniRuolo is printed as read. It is reused below as the base of the
                ' reduction on row 27.
                .Testo = Format(TfsRow.Item("BuonuscitaAnniRuolo"), "#,###.#0")
                .PosiX = Posi7
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With

            OrdRiga = OrdRiga + 1
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' Row 25 repeats the row 24 layout with AnniTFS and BuonuscitaLorda.
                .Testo = "Quota TFS"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(45))
                .Larghezza = CInt(TrasformainCentPollici(45))

            End With
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                .Testo = Format(TfsRow.Item("StipendioUtile"), "#,###.#0")
                .PosiX = IniPosi2
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With

            Cor = Cor + 1
            With DatiStampa(Cor)


                .Nome = Cor.ToString

                .Testo = "/12 * "
                .PosiX = IniPosi3 - TrasformainCentPollici(9)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(8))
                .Larghezza = CInt(TrasformainCentPollici(8))
                .DisegnaRettangolo = True
            End With

            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                .Testo = Format(TfsRow.Item("AnniTFS"), "###")
                .PosiX = IniPosi3
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(5))
                .Larghezza = CInt(TrasformainCentPollici(5))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Near
            End With
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' BuonuscitaLorda appears twice: here at Posi7 as a formula result, and on row 26
                ' in the total column.
                .Testo = Format(TfsRow.Item("BuonuscitaLorda"), "#,###.#0")
                .PosiX = Posi7
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With

            OrdRiga = OrdRiga + 1
            Cor = Cor + 1

            With DatiStampa(Cor)
                .Font = FontCorCarattereGrassetto

                .Nome = Cor.ToString

                ' Row 26 lies between the separators above rows 23 and 27, so the gross total
                ' stays in the same section as the formulas that lead to it.
                .Testo = "Buonuscita Lorda____________________________________________________________________________"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(156))
                .Larghezza = CInt(TrasformainCentPollici(156))

            End With

            Cor = Cor + 1

            With DatiStampa(Cor)
                .Font = FontCorCarattereGrassetto


                .Nome = Cor.ToString

                ' The Posi10 total repeats the Posi7 value from the row above.
                .Testo = Format(TfsRow.Item("BuonuscitaLorda"), "#,###.#0")
                .PosiX = Posi10 - TrasformainCentPollici(21)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With

            OrdRiga = OrdRiga + 1
            Cor = Cor + 1

            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' Row 27 follows the half-line gap and separator prepared for it, and opens the
                ' section that lists the deductions.
                .Testo = "Importo Riduzione"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(45))
                .Larghezza = CInt(TrasformainCentPollici(45))

            End With
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' The reduction base is BuonuscitaAnniRuolo, the role-years quota from row 24.
                .Testo = Format(TfsRow.Item("BuonuscitaAnniRuolo"), "#,###.#0")
                .PosiX = IniPosi2
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' "26%" is fixed text. ImportoRiduzione beside it is read from the row, not
                ' computed from this rate.
                .Testo = "26%"

                ' The "26%" box starts 21 units right of IniPosi2, just after the 20-wide base
                ' amount box, and keeps Near alignment.
                .PosiX = IniPosi2 + TrasformainCentPollici(21)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(8))
                .Larghezza = CInt(TrasformainCentPollici(8))
                .DisegnaRettangolo = True
            End With
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' ImportoRiduzione sits at IniPosi3. Nothing carries it to Posi7 or Posi10 on this
                ' row.
                .Testo = Format(TfsRow.Item("ImportoRiduzione"), "#,###.#0")
                .PosiX = IniPosi3
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            OrdRiga = OrdRiga + 1
            Cor = Cor + 1

            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' Row 28 has only a label and one value at IniPosi3, with no formula.
                .Testo = "Importo Esente"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(45))
                .Larghezza = CInt(TrasformainCentPollici(45))

            End With

            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                .Testo = Format(TfsRow.Item("ImportoEsente"), "#,###.#0")
                .PosiX = IniPosi3
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            OrdRiga = OrdRiga + 1
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' Row 29 is the widest formula. It uses IniPosi1 to IniPosi4 and Posi7 in one
                ' line.
                .Testo = "Imponibile Irpef"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(45))
                .Larghezza = CInt(TrasformainCentPollici(45))

            End With

            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' This formula row prints BuonuscitaLorda - ImportoEsente - ImportoRiduzione =
                ' ImponibileIrpef. All four values are printed as read from the row; nothing here
                ' checks that the printed result equals the difference.
                .Testo = Format(TfsRow.Item("BuonuscitaLorda"), "#,###.#0")
                ' BuonuscitaLorda opens the formula at IniPosi1, left of where the other formula
                ' rows start.
                .PosiX = IniPosi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With

            Cor = Cor + 1

            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' Each operator gets its own framed 3-wide box, left-aligned by the reset.
                .Testo = "-"
                .PosiX = IniPosi2
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(3))
                .Larghezza = CInt(TrasformainCentPollici(3))
                .DisegnaRettangolo = True
            End With

            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString
                .Testo = Format(TfsRow.Item("ImportoEsente"), "#,###.#0")
                ' ImportoEsente starts 4 units right of IniPosi2, just past the "-" box.
                .PosiX = IniPosi2 + TrasformainCentPollici(4)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With

            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                .Testo = "-"
                ' The second "-" starts 5 units left of IniPosi3, just past the 20-wide
                ' ImportoEsente box.
                .PosiX = IniPosi3 - TrasformainCentPollici(5)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(3))
                .Larghezza = CInt(TrasformainCentPollici(3))
                .DisegnaRettangolo = True

            End With

            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString
                .Testo = Format(TfsRow.Item("ImportoRiduzione"), "#,###.#0")
                ' ImportoRiduzione is placed from IniPosi4, 18 units to its left.
                .PosiX = IniPosi4 - TrasformainCentPollici(18)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With

            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                .Testo = "="
                ' The "=" box starts 5 units right of IniPosi4, and the result follows at Posi7.
                .PosiX = IniPosi4 + TrasformainCentPollici(5)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(3))
                .Larghezza = CInt(TrasformainCentPollici(3))
                .DisegnaRettangolo = True

            End With

            Cor = Cor + 1
            With DatiStampa(Cor)


                .Nome = Cor.ToString

                ' This is the same ImponibileIrpef that row 30 uses as its taxable base.
                .Testo = Format(TfsRow.Item("ImponibileIrpef"), "#,###.#0")
                .PosiX = Posi7
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With

            OrdRiga = OrdRiga + 1
            Cor = Cor + 1

            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' Row 30 prints the rate, the taxable base and the tax. It has no Posi7 result;
                ' the tax goes straight to the total column.
                .Testo = "I.R.R.PE.F"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(45))
                .Larghezza = CInt(TrasformainCentPollici(45))

            End With


            Cor = Cor + 1

            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' The rate uses "##.#0" with "%" appended, so 23 prints as 23.00%. The rate is
                ' read from PERCirpefbuon.
                .Testo = Format(TfsRow.Item("PERCirpefbuon"), "##.#0") & "%"
                .PosiX = IniPosi2 + TrasformainCentPollici(5)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(15))
                .Larghezza = CInt(TrasformainCentPollici(15))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With

            Cor = Cor + 1

            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' ImponibileIrpef is printed again here at IniPosi3 as the base of the rate.
                .Testo = Format(TfsRow.Item("ImponibileIrpef"), "#,###.#0")
                .PosiX = IniPosi3
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With


            Cor = Cor + 1
            With DatiStampa(Cor)
                .Font = FontCorCarattereGrassetto


                .Nome = Cor.ToString

                ' The trailing minus shows the tax as a deduction in the same Posi10 column that
                ' carries the gross and net amounts.
                .Testo = Format(TfsRow.Item("ImportoIrpefBuon"), "#,###.#0") & "-"
                .PosiX = Posi10 - TrasformainCentPollici(21)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With

            OrdRiga = OrdRiga + 1
            Cor = Cor + 1
            With DatiStampa(Cor)
                .Font = FontCorCarattereGrassetto


                .Nome = Cor.ToString

                ' TFS Netto ends the TFS block on row 31, just before the separator prepared above
                ' row 32.
                .Testo = "TFS Netto _________________________________________________________________________________________________________________"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(156))
                .Larghezza = CInt(TrasformainCentPollici(156))

            End With

            Cor = Cor + 1
            With DatiStampa(Cor)
                .Font = FontCorCarattereGrassetto


                .Nome = Cor.ToString

                ' ImportoNettoBuon is printed as read, not computed from the gross amount and the
                ' tax.
                .Testo = Format(TfsRow.Item("ImportoNettoBuon"), "#,###.#0")
                .PosiX = Posi10 - TrasformainCentPollici(21)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With

            ' OrdRiga is already 31 here. Fixing the value ties the TFR block to rows 32 to 36, so
            ' the separator and the extra gap prepared for row 32 stay aligned with its first row.
            OrdRiga = 31
            ' TFR****************************************************************************
            Dim TfrRow As DataRow

            ' As with the other two tables, only the first TFR row is read, and the placeholder
            ' makes sure there is one.
            TfrRow = DsResoconti.Tables("TFR").Rows(0)

            ' This moves to row 32, the first TFR row, which has the half-line gap and separator
            ' above it.
            OrdRiga = OrdRiga + 1
            Cor = Cor + 1

            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' Row 32 prints two amounts side by side: the yearly quota at IniPosi1 and the
                ' interest quota at Posi7.
                .Testo = "Quota Accantonamento"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(45))
                .Larghezza = CInt(TrasformainCentPollici(45))

            End With
            Cor = Cor + 1
            With DatiStampa(Cor)
                .Nome = Cor.ToString


                ' QuotaAnnoTotale appears twice: here as the accrued quota and on row 34 as the
                ' base of its tax.
                .Testo = Format(TfrRow.Item("QuotaAnnoTotale"), "#,###.#0")
                .PosiX = IniPosi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString


                ' This label sits between the two amounts at IniPosi3, 30 wide, and has no frame.
                .Testo = "Quota Interesse"
                .PosiX = IniPosi3
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(30))
                .Larghezza = CInt(TrasformainCentPollici(30))
            End With

            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString


                .Testo = Format(TfrRow.Item("QuotaInteresseTotale"), "#,###.#0")
                .PosiX = Posi7
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            OrdRiga = OrdRiga + 1
            Cor = Cor + 1

            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' This label sets no font, so it keeps the italic of the reset loop. The other
                ' total labels set the bold italic font.
                .Testo = "TFR Lordo _____________________________________________________________________________________________________________________"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(156))
                .Larghezza = CInt(TrasformainCentPollici(156))


            End With

            Cor = Cor + 1

            With DatiStampa(Cor)
                .Font = FontCorCarattereGrassetto


                .Nome = Cor.ToString


                ' ImportoTFRlordo is printed as read. It is not the sum of the two quotas on row
                ' 32.
                .Testo = Format(TfrRow.Item("ImportoTFRlordo"), "#,###.#0")
                .PosiX = Posi10 - TrasformainCentPollici(21)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With

            OrdRiga = OrdRiga + 1
            Cor = Cor + 1

            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' Rows 34 and 35 each print a rate, a base and the tax on it.
                .Testo = "Tasse Accantonamento"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(45))
                .Larghezza = CInt(TrasformainCentPollici(45))

            End With

            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' The accrual tax rate is read from PercSuQuotaAnno with the same "##.#0" and "%"
                ' formatting as the TFS rate.
                .Testo = Format(TfrRow.Item("PercSuQuotaAnno"), "##.#0") & "%"
                .PosiX = IniPosi2 + TrasformainCentPollici(5)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(15))
                .Larghezza = CInt(TrasformainCentPollici(15))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With

            Cor = Cor + 1

            With DatiStampa(Cor)

                .Nome = Cor.ToString


                .Testo = Format(TfrRow.Item("QuotaAnnoTotale"), "#,###.#0")
                .PosiX = IniPosi3
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            Cor = Cor + 1
            With DatiStampa(Cor)
                ' The two TFR taxes are bold but stay in the Posi7 column. Unlike the TFS tax,
                ' they do not reach the Posi10 total column.
                .Font = FontCorCarattereGrassetto


                .Nome = Cor.ToString


                .Testo = Format(TfrRow.Item("IrpefSuQuotaAnno"), "#,###.#0")
                .PosiX = Posi7
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With

            OrdRiga = OrdRiga + 1
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' The interest tax row uses the same layout as row 34, except that its rate is
                ' fixed text.
                .Testo = "Tasse su Interesse"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(45))
                .Larghezza = CInt(TrasformainCentPollici(45))

            End With
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString


                ' " 11,00% " is fixed text, unlike the TFS and TFR tax rates above, which are read
                ' from PERCirpefbuon and PercSuQuotaAnno.
                .Testo = " 11,00% "
                ' This fixed text uses a comma as its decimal separator, whatever the culture. The
                ' Format calls around it follow the current culture.
                .PosiX = IniPosi2 + TrasformainCentPollici(5)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(15))
                .Larghezza = CInt(TrasformainCentPollici(15))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString


                ' QuotaInteresseTotale from row 32 is printed again as the base of the interest
                ' tax.
                .Testo = Format(TfrRow.Item("QuotaInteresseTotale"), "#,###.#0")
                .PosiX = IniPosi3
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With
            Cor = Cor + 1

            With DatiStampa(Cor)
                .Font = FontCorCarattereGrassetto


                .Nome = Cor.ToString


                .Testo = Format(TfrRow.Item("IrpefSuQuotaInteresse"), "#,###.#0")
                .PosiX = Posi7
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With

            OrdRiga = OrdRiga + 1
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' TFR netto ends the TFR block on row 36. The TFS/TFR divider ends one and a half
                ' lines below this row.
                .Testo = "TFR netto"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(45))
                .Larghezza = CInt(TrasformainCentPollici(45))

            End With

            Cor = Cor + 1

            With DatiStampa(Cor)
                .Font = FontCorCarattereGrassetto


                .Nome = Cor.ToString


                ' ImportoTFRNetto is printed as read. It is not computed from the gross amount and
                ' the two taxes.
                .Testo = Format(TfrRow.Item("ImportoTFRNetto"), "#,###.#0")
                .PosiX = Posi10 - TrasformainCentPollici(21)
                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far

                ' This is set inside the With but is read only by the next field. It fixes the
                ' grand total at row 37, below the separator and extra gap prepared for it.
                OrdRiga = 37

            End With
            Cor = Cor + 1
            With DatiStampa(Cor)

                .Nome = Cor.ToString

                ' This label is 160 wide, while the other total labels are 156, and it sets no
                ' font, so it keeps the reset italic.
                .Testo = "Importo Netto____________________________________________________________________________________________________"
                .PosiX = Posi1
                .PosiY = PosiY(OrdRiga)
                ' The label's box spans the row, and the grand total box at Posi10 - 21 shares its
                ' y on row 37.
                .LarghezzaF = CInt(TrasformainCentPollici(160))
                .Larghezza = CInt(TrasformainCentPollici(160))

            End With


            Cor = Cor + 1
            With DatiStampa(Cor)
                ' Slot 116 is the last one written. It must exist in DatiStampa, or the
                ' out-of-range error ends the body with False.
                .Font = FontCorCarattereGrassetto
                .Nome = Cor.ToString


                ' TFS_TFR gets no placeholder row. A missing row or value is reported here without
                ' ending the body. The function then still returns True, and .Testo keeps whatever
                ' the slot held before.
                Try
                    ' Only the first TFS_TFR row is read, and an empty table throws here into the
                    ' local handler. This total is read from its own table, not added from the TFS
                    ' and TFR net amounts.
                    .Testo = Format(DsResoconti.TFS_TFR.Rows(0).Item("ImportoTotaleTFS_TFR_Netto"), "#,###.#0")

                Catch ex As Exception
                    MostraErrore(ex, "Impoto", "")


                End Try
                .PosiX = Posi10 - TrasformainCentPollici(21)

                .PosiY = PosiY(OrdRiga)
                .LarghezzaF = CInt(TrasformainCentPollici(20))
                .Larghezza = CInt(TrasformainCentPollici(20))
                .DisegnaRettangolo = True
                .AllineamentoF = StringAlignment.Far
            End With


        Catch ex As Exception
            ' Any failure in the main block, such as a bad conversion, a missing column or a slot
            ' beyond the array, ends here. Fields written before the failure stay in DatiStampa,
            ' and so do the frame lines already drawn.
            MostraErrore(ex, "Stampa Corpo Pensione_Buonuscita", "")
            ' Assigning to the function name sets the return value, and Exit Function then returns
            ' it after the Finally block has run.
            StampaCorpoPensioneBuonuscita = False
            Exit Function
        Finally

            ' This also runs after the Exit Function in the Catch above. Clearing removes every
            ' row in the table. That is only the placeholder, because each flag is False only when
            ' its table was empty on entry. Tables that held data on entry are left untouched.
            If ControlloPensione = False Then
                ' DataTable.Clear removes every row of the table, which here is only the
                ' placeholder.
                DsPensione.Pensione.Clear()
            End If
            If ControlloTFS = False Then
                ' The TFS table is emptied through Rows.Clear instead of the table's Clear, and it
                ' also ends with no rows.
                DsResoconti.TFS.Rows.Clear()
            End If
            If ControlloTFR = False Then
                ' The TFR placeholder, with its CodiceDipende value, is removed in the same way.
                DsResoconti.TFR.Clear()
            End If
        End Try

        ' This line is reached only when the main Try block finishes without an exception, after
        ' the Finally block has already removed the placeholder rows.
        StampaCorpoPensioneBuonuscita = True

    End Function

End Module
