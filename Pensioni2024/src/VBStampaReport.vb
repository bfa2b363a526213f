' Builds the layout for one report page body listing a pensioner's useful service periods, pension
' percentages and retirement dates. It does not draw: it fills fields of a caller-supplied array
' of TipoDatiStampa entries, where each slot is one text cell, box or separator line with its own
' name, text, font, pens, position, widths and alignment. Slots are used strictly in order, from 1
' up to 117. PosiY only grows, in steps of the regular font's height, from a fixed offset below
' the FoglioStampa origin, so each block sits under the previous one. Figures come from two
' sources: the year, month and day arrays of DatiAnagrafe.C_Pensione_CalcoliDatiUtili, and named
' columns of the RigaDatiUtiliPensione row. IndiceCor returns the last slot filled, which tells
' the caller where this layout ends.
Imports System.Data.OleDb
Imports CNPENSST.VbModuloUfficioPerEnti

Partial Module VBStampaReport

#Region "Report Age"

    'Stampa Corpo Dati Utili Pensione
    Friend Function StampaCorpoDatiUtiliPensione(ByVal DatiStampa() As VbStampaFunzioni.TipoDatiStampa, ByVal RigaDatiUtiliPensione As DataRow, ByRef IndiceCor As Integer) As Boolean

        ' The regular font is the default for every slot, and its height sets the page's row step.
        ' The italic font is used only for the pension-date label and the service descriptions.
        ' The one 0.05 pen serves as both the rectangle pen and the text pen of every slot.
        Dim FontTesto As New Drawing.Font("Arial", 9, Drawing.FontStyle.Regular)
        Dim FontDataPensione As New Drawing.Font("Arial", 9, Drawing.FontStyle.Italic)
        Dim PennaLinea As New Drawing.Pen(Color.Black, 0.05)

        ' This is the single vertical unit. Every PosiY step below is 1, 1.5, 2, 3 or 4 times this
        ' height, so a larger FontTesto stretches the whole page downward.
        Dim AltezzaRigaPuntini As Integer = FontTesto.Height
        Dim AltezzaArea As Integer = FoglioStampa.BaseAreaStampa()
        ' All column positions and the starting Y are offsets from this origin. RifDaBordo keeps
        ' its X so the full-width separator lines start at the left edge of the print area rather
        ' than at the label column.
        Dim PuntoIniziale As New Drawing.Point(FoglioStampa.PosiXIn(), FoglioStampa.PosiYIn())
        Dim PuntoTestFin As New Drawing.Point(FoglioStampa.PosiXFIn(), FoglioStampa.PosiYFin())
        Dim RifDaBordo As Integer = PuntoIniziale.X

        ' The labels start 15 units in, and the right-hand column starts at 105. The year, month
        ' and day cells sit at 135, 145 and 155. With the default cell width of 10 these three
        ' cells touch: 135–145, 145–155 and 155–165.
        Dim PosiX1 As Integer = TrasformainCentPollici(15) + PuntoIniziale.X
        Dim PosiX2 As Integer = TrasformainCentPollici(105) + PuntoIniziale.X
        Dim PosiX2A As Integer = TrasformainCentPollici(135) + PuntoIniziale.X
        Dim PosiX2B As Integer = TrasformainCentPollici(145) + PuntoIniziale.X
        Dim PosiX2C As Integer = TrasformainCentPollici(155) + PuntoIniziale.X
        ' Only indexes 1 to 18 are filled, so an index matches the k used below. Indexes 1–14 are
        ' the looped service rows, 15–16 the two totals, and 17 and 18 the two single rows after
        ' them. Indexes 0 and 19 stay Nothing.
        Dim DescTipoServizio(19) As String

        DescTipoServizio(1) = "Servizio di ruolo (dalla data di immissione economica)"
        DescTipoServizio(2) = "Servizio non di ruolo in conto entrata tesoro"
        DescTipoServizio(3) = "Servizio riunito o riunibile"
        DescTipoServizio(4) = "Servizio ricongiungibile per iscrizione INPDAP"
        DescTipoServizio(5) = "Servizio non di ruolo riscattato e/o computato"
        DescTipoServizio(6) = "Servizio non di ruolo riscattabile e/o computabile"
        DescTipoServizio(7) = "Periodi ricongiunti ai sensi della legge 29/70 e 45/90"
        DescTipoServizio(8) = "Durata legale corso studi"
        DescTipoServizio(9) = "Servizio militare"
        DescTipoServizio(10) = "Supervalutazioni precedenti il 31/12/92"
        DescTipoServizio(11) = "Supervalutazioni tra il 01/01/93 ed il 31/12/1995"
        DescTipoServizio(12) = "Supervalutazioni tra il 01/01/96 ed il 31/12/1997"
        DescTipoServizio(13) = "Supervalutazioni tra il 01/01/1998  ed il 31/12/2011"
        DescTipoServizio(14) = "Supervalut. dopo 31/12/2011 "
        DescTipoServizio(15) = "Totale Utile al data di Pensionamento: Pensione"
        DescTipoServizio(16) = "Totale Utile al data di Pensionamento: Buonuscita"
        DescTipoServizio(17) = "Totalizzazione - Cumulo"
        DescTipoServizio(18) = "Servizi con Cumulo - data Termine Lavoro:  Pensione "


        Dim PosiY As Integer
        Dim i As Integer
        ' Sets defaults for every slot from 1 to the array's last index; slot 0 is never touched.
        ' The array is passed ByVal, but an array is a reference, so these in-place writes are
        ' what the caller sees. The array needs at least 118 elements, because the highest slot
        ' used is 117; a shorter one throws IndexOutOfRangeException at the first write past its
        ' end. Slots above 117 keep only these defaults.
        For i = 1 To DatiStampa.Count - 1
            DatiStampa(i).Font = FontTesto
            DatiStampa(i).Coloretesto = Brushes.Black
            DatiStampa(i).PennaRettangolo = PennaLinea
            DatiStampa(i).PennaTesto = PennaLinea
            DatiStampa(i).ColoreRettangolo = Brushes.Black

            DatiStampa(i).ColoraRettangolo = False
            DatiStampa(i).DisegnaRettangolo = True
            DatiStampa(i).RapportoAltezzaRiga = 1
            ' By default each cell is 10 wide with a LarghezzaF of 9, and text is aligned Far.
            ' That suits the right-aligned numbers in the year, month and day cells, which
            ' override none of these.
            DatiStampa(i).Larghezza = TrasformainCentPollici(10)
            DatiStampa(i).LarghezzaF = TrasformainCentPollici(9)

            DatiStampa(i).AllineamentoF = StringAlignment.Far

            ' Each slot's default text is its own index. Slots that are skipped later (4 and 82)
            ' keep this text, the rectangle flag and whatever PosiX and PosiY they already had,
            ' since this loop sets no position.
            DatiStampa(i).Testo = i.ToString


        Next


        ' The first row sits 50 units below the top of the origin.
        PosiY = TrasformainCentPollici(50) + PuntoIniziale.Y
        i = 1
        ' Slot 1 is the date label, 90 wide from PosiX1. It is left-aligned in italic, overriding
        ' the defaults.
        DatiStampa(i).Nome = "DataPensione"
        DatiStampa(i).Testo = "Data Pensione"
        DatiStampa(i).PosiX = PosiX1
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(90)
        DatiStampa(i).Larghezza = TrasformainCentPollici(90)
        DatiStampa(i).AllineamentoF = StringAlignment.Near
        DatiStampa(i).Font = FontDataPensione


        i += 1
        DatiStampa(i).Nome = "DataPensione"
        ' The date value starts at the years column and is 25 wide (135–160), so it spans under
        ' the AA, MM and GG columns. It keeps the regular default font.
        DatiStampa(i).Testo = DatiAnagrafe.DataPensione
        DatiStampa(i).PosiX = PosiX2A
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(25)
        DatiStampa(i).Larghezza = TrasformainCentPollici(25)
        DatiStampa(i).AllineamentoF = StringAlignment.Center

        ' The separator sits three rows below the date line, and the column headers sit three rows
        ' below the separator.
        PosiY += 3 * AltezzaRigaPuntini

        i += 1
        ' A separator entry has empty text, spans the full BaseAreaStampa width from RifDaBordo,
        ' and uses RapportoAltezzaRiga -1 instead of 1. The same block recurs at slots 81, 112 and
        ' 117.
        DatiStampa(i).Nome = "Linea"
        DatiStampa(i).Testo = ""
        DatiStampa(i).PosiX = RifDaBordo
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = (FoglioStampa.BaseAreaStampa())
        DatiStampa(i).Larghezza = (FoglioStampa.BaseAreaStampa())
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = -1
        DatiStampa(i).AllineamentoF = StringAlignment.Center

        ' Slot 4 is skipped here; only PosiY advances.
        i += 1
        PosiY += 3 * AltezzaRigaPuntini

        i += 1


        ' The heading row has four entries (slots 5–8), all with DisegnaRettangolo False so no box
        ' is drawn around them. The AA, MM and GG headings reuse the 10-wide default cells at 135,
        ' 145 and 155, centred over the numbers below.
        DatiStampa(i).Nome = "TipoServizi"
        DatiStampa(i).Testo = "Tipo servizi"
        DatiStampa(i).PosiX = PosiX1
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(90)
        DatiStampa(i).Larghezza = TrasformainCentPollici(90)
        DatiStampa(i).DisegnaRettangolo = False
        DatiStampa(i).ColoraRettangolo = False
        DatiStampa(i).AllineamentoF = StringAlignment.Center

        i += 1
        DatiStampa(i).Nome = "TipoAnno"
        DatiStampa(i).Testo = "AA"
        DatiStampa(i).PosiX = PosiX2A
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).DisegnaRettangolo = False
        DatiStampa(i).AllineamentoF = StringAlignment.Center

        i += 1
        DatiStampa(i).Nome = "TipoMese"
        DatiStampa(i).Testo = "MM"
        DatiStampa(i).PosiX = PosiX2B
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).DisegnaRettangolo = False
        DatiStampa(i).AllineamentoF = StringAlignment.Center


        i += 1
        DatiStampa(i).Nome = "TipoGiorni"
        DatiStampa(i).Testo = "GG"
        DatiStampa(i).PosiX = PosiX2C
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).DisegnaRettangolo = False
        DatiStampa(i).AllineamentoF = StringAlignment.Center

        ' The heading advances one row here, and the loop adds at least one more before its first
        ' line. With a row height of 15 and the heading at Y = 400, row k=1 lands at 430 and k=2
        ' at 445.
        PosiY += AltezzaRigaPuntini

        ' Each k uses four consecutive slots: description, years, months, days. The description
        ' slot is 9 + 4·(k−1), so k=1 fills slots 9–12 and k=14 fills slots 61–64.
        For k As Integer = 1 To 14


            ' A row and a half before rows 3, 7, 10 and 14 opens a half-row gap that splits the
            ' list into groups. PosiY is an Integer, so the Double sum is converted back with
            ' banker's rounding. With a height of 15, 300 + 22.5 gives 322 and 301 + 22.5 gives
            ' 324.
            If k = 3 OrElse k = 7 OrElse k = 10 OrElse k = 14 Then
                PosiY += 1.5 * AltezzaRigaPuntini
            Else
                PosiY += AltezzaRigaPuntini

            End If


            'viene Visualizzato il testo di ogni servizio
            i += 1
            ' The names carry k, giving ServiziRuolo1 to ServiziRuolo14. They pair with
            ' TipoAnno1…14, TipoMese1…14 and TipoGiorni1…14, so each cell has a distinct name.
            DatiStampa(i).Nome = "ServiziRuolo" & k.ToString

            DatiStampa(i).Testo = DescTipoServizio(k)
            DatiStampa(i).PosiX = PosiX1

            DatiStampa(i).PosiY = PosiY
            DatiStampa(i).LarghezzaF = TrasformainCentPollici(90)
            DatiStampa(i).Larghezza = TrasformainCentPollici(90)
            DatiStampa(i).AllineamentoF = StringAlignment.Near
            DatiStampa(i).Font = FontDataPensione

            i += 1

            'La cella degli anni col testo
            DatiStampa(i).Nome = "TipoAnno" & k.ToString
            ' Years come from the calculation object's Anni array at index k. A zero prints as an
            ' empty cell rather than "0". The cell keeps the defaults: width 10, regular font,
            ' right-aligned, boxed.
            If DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Anni(k, True) <> 0 Then
                DatiStampa(i).Testo = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Anni(k, True).ToString
            Else
                DatiStampa(i).Testo = ""
            End If
            DatiStampa(i).PosiX = PosiX2A
            DatiStampa(i).PosiY = PosiY

            i += 1

            'La cella dei mesi col testo
            DatiStampa(i).Nome = "TipoMese" & k.ToString
            ' The months follow the same zero-to-blank rule. A period of exactly 2 years, 0 months
            ' and 0 days prints "2" with the month and day cells empty.
            If DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Mesi(k, True) <> 0 Then
                DatiStampa(i).Testo = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Mesi(k, True).ToString
            Else
                DatiStampa(i).Testo = ""
            End If

            DatiStampa(i).PosiX = PosiX2B
            DatiStampa(i).PosiY = PosiY

            i += 1
            'La cella dei giorni col testo
            DatiStampa(i).Nome = "TipoGiorni" & k.ToString
            ' The days follow the same rule as the years and months.
            If DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Giorni(k, True) <> 0 Then
                DatiStampa(i).Testo = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Giorni(k, True).ToString
            Else
                DatiStampa(i).Testo = ""
            End If

            DatiStampa(i).PosiX = PosiX2C

            DatiStampa(i).PosiY = PosiY


        Next


        ' One extra row here plus one per iteration places the first total two rows below row 14,
        ' and the second total one row below that.
        PosiY += AltezzaRigaPuntini
        ' k=15 is the pension total (slots 65–68) and k=16 the severance total (slots 69–72).
        ' Their figures come from the data row rather than the calculation object.
        For k As Integer = 15 To 16
            i += 1

            PosiY += AltezzaRigaPuntini

            'viene Visualizzato il testo di ogni servizio

            DatiStampa(i).Nome = "ServiziRuolo" & k.ToString
            DatiStampa(i).Testo = DescTipoServizio(k)
            ' The label is indented 10 and narrowed to 80, so its right edge still falls at PosiX1
            ' + 90, level with the 90-wide descriptions above.
            DatiStampa(i).PosiX = TrasformainCentPollici(10) + PosiX1
            DatiStampa(i).PosiY = PosiY
            DatiStampa(i).LarghezzaF = TrasformainCentPollici(80)
            DatiStampa(i).Larghezza = TrasformainCentPollici(80)
            DatiStampa(i).AllineamentoF = StringAlignment.Near
            DatiStampa(i).Font = FontDataPensione
            i += 1
            'La cella degli anni col testo
            DatiStampa(i).Nome = "TipoAnno" & k.ToString
            If k = 15 Then
                ' These values are printed with ToString and have no zero check, so 0 shows as "0"
                ' here, unlike in the looped rows. A DBNull column prints as an empty string. A
                ' missing column name makes the DataRow indexer throw ArgumentException.
                DatiStampa(i).Testo = RigaDatiUtiliPensione("AnniTotaliPensione").ToString
            Else
                DatiStampa(i).Testo = RigaDatiUtiliPensione("AnniTotaliBuonuscita").ToString
            End If

            DatiStampa(i).PosiX = PosiX2A
            DatiStampa(i).PosiY = PosiY


            i += 1
            'La cella dei mesi col testo
            DatiStampa(i).Nome = "TipoMese" & k.ToString
            If k = 15 Then
                DatiStampa(i).Testo = RigaDatiUtiliPensione("MesiTotaliPensione").ToString
            Else
                DatiStampa(i).Testo = RigaDatiUtiliPensione("MesiTotaliBuonuscita").ToString
            End If
            DatiStampa(i).PosiX = PosiX2B
            DatiStampa(i).PosiY = PosiY

            i += 1
            'La cella dei giorni col testo
            DatiStampa(i).Nome = "TipoGiorni" & k.ToString
            If k = 15 Then
                DatiStampa(i).Testo = RigaDatiUtiliPensione("GiorniTotaliPensione").ToString
            Else
                DatiStampa(i).Testo = RigaDatiUtiliPensione("GiorniTotaliBuonuscita").ToString
            End If
            DatiStampa(i).PosiX = PosiX2C
            DatiStampa(i).PosiY = PosiY

        Next

        ' Two rows separate the totals from the next line.
        PosiY += 2 * AltezzaRigaPuntini

        i += 1
        ' This row and the next one take their names from the slot index i, not from k. That gives
        ' ServiziRuolo73 with TipoAnno74, TipoMese75 and TipoGiorni76, then ServiziRuolo77 with
        ' TipoAnno78, TipoMese79 and TipoGiorni80. Any lookup by name must use these strings.
        DatiStampa(i).Nome = "ServiziRuolo" & i.ToString
        ' The label is description 17, while the three figures below come from index 15 of the
        ' calculation object's Anni, Mesi and Giorni arrays. Zeros print blank, as in the loop.
        DatiStampa(i).Testo = DescTipoServizio(17)
        DatiStampa(i).PosiX = PosiX1
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(90)
        DatiStampa(i).Larghezza = TrasformainCentPollici(90)
        DatiStampa(i).AllineamentoF = StringAlignment.Near
        DatiStampa(i).Font = FontDataPensione

        i += 1
        'La cella degli anni col testo
        DatiStampa(i).Nome = "TipoAnno" & i.ToString

        ' The years value is read twice, once for the zero test and once for the text. The months
        ' and days below do the same.
        If DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Anni(15, True) <> 0 Then
            DatiStampa(i).Testo = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Anni(15, True).ToString
        Else
            DatiStampa(i).Testo = ""
        End If

        DatiStampa(i).PosiX = PosiX2A
        DatiStampa(i).PosiY = PosiY


        i += 1
        'La cella dei mesi col testo
        DatiStampa(i).Nome = "TipoMese" & i.ToString

        If DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Mesi(15, True) <> 0 Then
            DatiStampa(i).Testo = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Mesi(15, True).ToString
        Else
            DatiStampa(i).Testo = ""
        End If

        DatiStampa(i).PosiX = PosiX2B
        DatiStampa(i).PosiY = PosiY

        i += 1
        'La cella dei giorni col testo
        DatiStampa(i).Nome = "TipoGiorni" & i.ToString

        If DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Giorni(15, True) <> 0 Then
            DatiStampa(i).Testo = DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Giorni(15, True).ToString
        Else
            DatiStampa(i).Testo = ""
        End If

        DatiStampa(i).PosiX = PosiX2C
        DatiStampa(i).PosiY = PosiY


        ' Two rows later comes the last service line, laid out like the totals: indented 10 and 80
        ' wide.
        PosiY += 2 * AltezzaRigaPuntini

        i += 1
        'viene Visualizzato il testo di ogni servizio

        DatiStampa(i).Nome = "ServiziRuolo" & i.ToString
        ' This uses description 18. The figures in slots 78–80 come from the ConCumulo columns of
        ' the data row, printed as is, with no zero suppression.
        DatiStampa(i).Testo = DescTipoServizio(18)
        DatiStampa(i).PosiX = TrasformainCentPollici(10) + PosiX1
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(80)
        DatiStampa(i).Larghezza = TrasformainCentPollici(80)
        DatiStampa(i).AllineamentoF = StringAlignment.Near
        DatiStampa(i).Font = FontDataPensione

        i += 1
        'La cella degli anni col testo
        DatiStampa(i).Nome = "TipoAnno" & i.ToString
        DatiStampa(i).Testo = RigaDatiUtiliPensione("AnniTotaliPensioneConCumulo").ToString
        DatiStampa(i).PosiX = PosiX2A
        DatiStampa(i).PosiY = PosiY
        i += 1
        'La cella dei mesi col testo
        DatiStampa(i).Nome = "TipoMese" & i.ToString
        DatiStampa(i).Testo = RigaDatiUtiliPensione("MesiTotaliPensioneConCumulo").ToString
        DatiStampa(i).PosiX = PosiX2B
        DatiStampa(i).PosiY = PosiY

        i += 1
        'La cella dei giorni col testo
        DatiStampa(i).Nome = "TipoGiorni" & i.ToString
        DatiStampa(i).Testo = RigaDatiUtiliPensione("GiorniTotaliPensioneConCumulo").ToString
        DatiStampa(i).PosiX = PosiX2C
        DatiStampa(i).PosiY = PosiY

        ' The separator at slot 81 sits three rows down. Slot 82 is then skipped the same way as
        ' slot 4, and the percentage table starts three rows below the separator.
        PosiY += 3 * AltezzaRigaPuntini

        i += 1
        DatiStampa(i).Nome = "Linea"
        DatiStampa(i).Testo = ""
        DatiStampa(i).PosiX = RifDaBordo
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = (FoglioStampa.BaseAreaStampa())
        DatiStampa(i).Larghezza = (FoglioStampa.BaseAreaStampa())
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = -1
        DatiStampa(i).AllineamentoF = StringAlignment.Center

        i += 1
        PosiY += 3 * AltezzaRigaPuntini

        i += 1
        ' The table heading (slot 83) is 70 wide from PosiX1, centred and boxed. The sub-headings
        ' AA, MM and Perc below sit at offsets 35, 45 and 55. Because Perc is 15 wide, it ends at
        ' 70, level with the heading's right edge.
        DatiStampa(i).Nome = "Percentuali"
        DatiStampa(i).Testo = "PercentualiPensione"
        DatiStampa(i).PosiX = PosiX1
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(70)
        DatiStampa(i).Larghezza = TrasformainCentPollici(70)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Center

        ' Within the table, the sub-heading row and the first data row each sit a row and a half
        ' down. Later rows step one row at a time.
        PosiY += 1.5 * AltezzaRigaPuntini

        i += 1
        DatiStampa(i).Nome = "AnniP"
        DatiStampa(i).Testo = "AA"
        DatiStampa(i).PosiX = TrasformainCentPollici(35) + PosiX1
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(10)
        DatiStampa(i).Larghezza = TrasformainCentPollici(10)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Center
        i += 1
        DatiStampa(i).Nome = "MesiP"
        DatiStampa(i).Testo = "MM"
        DatiStampa(i).PosiX = TrasformainCentPollici(45) + PosiX1
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(10)
        DatiStampa(i).Larghezza = TrasformainCentPollici(10)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Center
        i += 1
        DatiStampa(i).Nome = "PercP"
        DatiStampa(i).Testo = "Perc"
        DatiStampa(i).PosiX = TrasformainCentPollici(55) + PosiX1
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(15)
        DatiStampa(i).Larghezza = TrasformainCentPollici(15)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Center
        PosiY += 1.5 * AltezzaRigaPuntini

        ' Each data row has a label from 0 to 25, years from 35 to 45, months from 45 to 55 and a
        ' percentage from 55 to 70. On the right of the same row there is a label from PosiX2 (105
        ' to 143) and a value cell starting 43 in (148). The Fine 92, 95, 97 and 2011 rows all
        ' repeat this pattern.
        i += 1
        DatiStampa(i).Nome = "Fine92"
        DatiStampa(i).Testo = "Fine 92"
        DatiStampa(i).PosiX = PosiX1
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(25)
        DatiStampa(i).Larghezza = TrasformainCentPollici(25)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Near

        i += 1
        DatiStampa(i).Nome = "Anni92"
        DatiStampa(i).Testo = RigaDatiUtiliPensione("Fine92Anni").ToString
        DatiStampa(i).PosiX = TrasformainCentPollici(35) + PosiX1
        DatiStampa(i).PosiY = PosiY
        ' The year and month cells here use a LarghezzaF of 8 inside a Larghezza of 10, unlike the
        ' 9-in-10 default, and stay right-aligned.
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(8)
        DatiStampa(i).Larghezza = TrasformainCentPollici(10)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Far

        i += 1
        DatiStampa(i).Nome = "Mesi92"
        DatiStampa(i).Testo = RigaDatiUtiliPensione("Fine92Mesi").ToString
        DatiStampa(i).PosiX = TrasformainCentPollici(45) + PosiX1
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(8)
        DatiStampa(i).Larghezza = TrasformainCentPollici(10)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Far
        i += 1
        DatiStampa(i).Nome = "PercP92"

        ' The custom format "##.##0" always gives three decimals and drops a leading zero. For
        ' example, 12.5 prints as 12.500 and 0.5 as .500, using the current culture's decimal
        ' separator.
        DatiStampa(i).Testo = Format(RigaDatiUtiliPensione("Fine92Perc"), "##.##0")

        DatiStampa(i).PosiX = TrasformainCentPollici(55) + PosiX1
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(15)
        DatiStampa(i).Larghezza = TrasformainCentPollici(15)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Center


        i += 1
        DatiStampa(i).Nome = "EtiTipoPensione"
        DatiStampa(i).Testo = "Tipo calcolo Pensione"
        DatiStampa(i).PosiX = PosiX2
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(38)
        DatiStampa(i).Larghezza = TrasformainCentPollici(38)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Near

        i += 1
        DatiStampa(i).Nome = "TipoPensione"
        ' The calculation type column is printed as is, centred in a 20-wide boxed cell from
        ' PosiX2 + 43.
        DatiStampa(i).Testo = RigaDatiUtiliPensione("TipoCalcoloPensione").ToString
        DatiStampa(i).PosiX = TrasformainCentPollici(43) + PosiX2
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(20)
        DatiStampa(i).Larghezza = TrasformainCentPollici(20)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Center

        ' Each table row sits exactly one row below the previous one, so the boxes of consecutive
        ' rows touch when the box height equals the row height.
        PosiY = PosiY + AltezzaRigaPuntini

        i += 1
        DatiStampa(i).Nome = "Fine95"
        DatiStampa(i).Testo = "Fine 95"
        DatiStampa(i).PosiX = PosiX1
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(25)
        DatiStampa(i).Larghezza = TrasformainCentPollici(25)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Near

        i += 1
        DatiStampa(i).Nome = "Anni95"
        DatiStampa(i).Testo = RigaDatiUtiliPensione("Fine95Anni").ToString
        DatiStampa(i).PosiX = TrasformainCentPollici(35) + PosiX1
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(8)
        DatiStampa(i).Larghezza = TrasformainCentPollici(10)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Far

        i += 1
        DatiStampa(i).Nome = "Mesi95"
        DatiStampa(i).Testo = RigaDatiUtiliPensione("Fine95Mesi").ToString
        DatiStampa(i).PosiX = TrasformainCentPollici(45) + PosiX1
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(8)
        DatiStampa(i).Larghezza = TrasformainCentPollici(10)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Far

        i += 1
        DatiStampa(i).Nome = "PercP95"
        DatiStampa(i).Testo = Format(RigaDatiUtiliPensione("Fine95Perc"), "##.##0")
        DatiStampa(i).PosiX = TrasformainCentPollici(55) + PosiX1
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(15)
        DatiStampa(i).Larghezza = TrasformainCentPollici(15)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Center

        i += 1
        DatiStampa(i).Nome = "EtiEta"
        DatiStampa(i).Testo = "Età (fine anno) A/M"
        DatiStampa(i).PosiX = PosiX2
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(38)
        DatiStampa(i).Larghezza = TrasformainCentPollici(38)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Near


        i += 1
        DatiStampa(i).Nome = "EtaAnni"
        ' The age is split over two 10-wide cells: years at PosiX2 + 43 and months at PosiX2 + 53.
        ' Together they cover the same 148–168 span as the single value cells in the other rows.
        DatiStampa(i).Testo = RigaDatiUtiliPensione("EtaAnniFineAnnoPensione").ToString
        DatiStampa(i).PosiX = TrasformainCentPollici(43) + PosiX2
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(10)
        DatiStampa(i).Larghezza = TrasformainCentPollici(10)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Center

        i += 1
        DatiStampa(i).Nome = "EtaMesi"
        DatiStampa(i).Testo = RigaDatiUtiliPensione("EtaMesiFineAnnoPensione").ToString
        DatiStampa(i).PosiX = TrasformainCentPollici(53) + PosiX2
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(10)
        DatiStampa(i).Larghezza = TrasformainCentPollici(10)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Center

        PosiY = PosiY + AltezzaRigaPuntini

        i += 1
        DatiStampa(i).Nome = "Fine97"
        DatiStampa(i).Testo = "Fine 97"
        DatiStampa(i).PosiX = PosiX1
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(25)
        DatiStampa(i).Larghezza = TrasformainCentPollici(25)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Near

        i += 1
        DatiStampa(i).Nome = "Anni97"
        DatiStampa(i).Testo = RigaDatiUtiliPensione("Fine97Anni").ToString
        DatiStampa(i).PosiX = TrasformainCentPollici(35) + PosiX1
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(8)
        DatiStampa(i).Larghezza = TrasformainCentPollici(10)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Far

        i += 1
        DatiStampa(i).Nome = "Mesi97"
        DatiStampa(i).Testo = RigaDatiUtiliPensione("Fine97Mesi").ToString
        DatiStampa(i).PosiX = TrasformainCentPollici(45) + PosiX1
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(8)
        DatiStampa(i).Larghezza = TrasformainCentPollici(10)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Far

        i += 1
        DatiStampa(i).Nome = "PercP97"
        DatiStampa(i).Testo = Format(RigaDatiUtiliPensione("Fine97Perc"), "##.##0")
        DatiStampa(i).PosiX = TrasformainCentPollici(55) + PosiX1
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(15)
        DatiStampa(i).Larghezza = TrasformainCentPollici(15)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Center

        i += 1
        DatiStampa(i).Nome = "EtiPerCont"
        DatiStampa(i).Testo = "Percentuale Contributivo"
        DatiStampa(i).PosiX = PosiX2
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(38)
        DatiStampa(i).Larghezza = TrasformainCentPollici(38)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Near

        i += 1
        DatiStampa(i).Nome = "PercCont"


        ' This uses the same three-decimal format as the percentage column, but the cell is
        ' right-aligned where the percentage cells are centred.
        DatiStampa(i).Testo = Format(RigaDatiUtiliPensione("PercentualeContributivo"), "##.##0")
        DatiStampa(i).PosiX = TrasformainCentPollici(43) + PosiX2
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(20)
        DatiStampa(i).Larghezza = TrasformainCentPollici(20)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Far



        PosiY = PosiY + AltezzaRigaPuntini

        i += 1
        DatiStampa(i).Nome = "Eti2011"
        DatiStampa(i).Testo = "Fine 2011"
        DatiStampa(i).PosiX = PosiX1
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(25)
        DatiStampa(i).Larghezza = TrasformainCentPollici(25)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Near

        i += 1
        DatiStampa(i).Nome = "Anni2011"
        DatiStampa(i).Testo = RigaDatiUtiliPensione("Fine2011Anni").ToString
        DatiStampa(i).PosiX = TrasformainCentPollici(35) + PosiX1
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(8)
        DatiStampa(i).Larghezza = TrasformainCentPollici(10)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Far

        i += 1
        DatiStampa(i).Nome = "Mesi11"
        DatiStampa(i).Testo = RigaDatiUtiliPensione("Fine2011Mesi").ToString
        DatiStampa(i).PosiX = TrasformainCentPollici(45) + PosiX1
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(8)
        DatiStampa(i).Larghezza = TrasformainCentPollici(10)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Far

        i += 1
        DatiStampa(i).Nome = "PercP11"
        DatiStampa(i).Testo = Format(RigaDatiUtiliPensione("Fine2011Perc"), "##.##0")
        DatiStampa(i).PosiX = TrasformainCentPollici(55) + PosiX1
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(15)
        DatiStampa(i).Larghezza = TrasformainCentPollici(15)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Center
        i += 1
        DatiStampa(i).Nome = "EtiBuonuscita"
        DatiStampa(i).Testo = "Buonuscita anni utili"
        DatiStampa(i).PosiX = PosiX2
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(38)
        DatiStampa(i).Larghezza = TrasformainCentPollici(38)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Near

        i += 1
        DatiStampa(i).Nome = "AnniBuonuscita"
        ' Useful severance years go in the right-hand value cell of the Fine 2011 row.
        DatiStampa(i).Testo = RigaDatiUtiliPensione("AnniUtiliBuonuscita").ToString
        DatiStampa(i).PosiX = TrasformainCentPollici(43) + PosiX2
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(20)
        DatiStampa(i).Larghezza = TrasformainCentPollici(20)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Far

        ' Four rows after the last table row, the separator at slot 112 closes the table.
        PosiY += 4 * AltezzaRigaPuntini

        i += 1
        DatiStampa(i).Nome = "Linea"
        DatiStampa(i).Testo = ""
        DatiStampa(i).PosiX = RifDaBordo
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = (FoglioStampa.BaseAreaStampa())
        DatiStampa(i).Larghezza = (FoglioStampa.BaseAreaStampa())
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = -1
        DatiStampa(i).AllineamentoF = StringAlignment.Center

        ' IndiceCor is set to 112 here and overwritten with 117 before the method returns. A
        ' caller therefore only sees 117 once the call has finished.
        IndiceCor = i

        ' Data Pensione Anticipata
        PosiY += 2 * AltezzaRigaPuntini
        ' The retirement-dates row is built two rows below the separator. The anticipated-pension
        ' label and value are on the left (value at PosiX1 + 40, 20 wide), and the old-age pair is
        ' in the right-hand column.
        i += 1
        DatiStampa(i).Nome = "EtiPensioneAnticipata"
        DatiStampa(i).Testo = "Pensione Anticipata"
        DatiStampa(i).PosiX = PosiX1
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(35)
        DatiStampa(i).Larghezza = TrasformainCentPollici(35)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Near

        i += 1

        DatiStampa(i).Nome = "PensioneAnticipata"
        ' The explicit DBNull test gives the same empty text that ToString would give on DBNull.
        ' The old-age date below relies on ToString alone.
        If IsDBNull(RigaDatiUtiliPensione("DataPensioneAnticipata_Q100")) = False Then
            DatiStampa(i).Testo = RigaDatiUtiliPensione("DataPensioneAnticipata_Q100").ToString
        Else
            DatiStampa(i).Testo = ""
        End If
        DatiStampa(i).PosiX = TrasformainCentPollici(40) + PosiX1
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(20)
        DatiStampa(i).Larghezza = TrasformainCentPollici(20)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Center

        i += 1

        DatiStampa(i).Nome = "EtiPensioneVecchiaia"
        DatiStampa(i).Testo = "Pensione Vecchiaia"
        DatiStampa(i).PosiX = PosiX2
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(38)
        DatiStampa(i).Larghezza = TrasformainCentPollici(38)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Near

        i += 1

        DatiStampa(i).Nome = "PensioneVecchiaia"
        ' The date column is printed with its default string conversion, with no date format
        ' applied.
        DatiStampa(i).Testo = RigaDatiUtiliPensione("DataPensioneVecchiaia").ToString
        DatiStampa(i).PosiX = TrasformainCentPollici(43) + PosiX2
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = TrasformainCentPollici(20)
        DatiStampa(i).Larghezza = TrasformainCentPollici(20)
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = 1
        DatiStampa(i).AllineamentoF = StringAlignment.Center

        PosiY += 2 * AltezzaRigaPuntini

        ' The final separator, at slot 117, sits two rows under the dates and is the last slot
        ' this layout uses.
        i += 1
        DatiStampa(i).Nome = "Linea"
        DatiStampa(i).Testo = ""
        DatiStampa(i).PosiX = RifDaBordo
        DatiStampa(i).PosiY = PosiY
        DatiStampa(i).LarghezzaF = (FoglioStampa.BaseAreaStampa())
        DatiStampa(i).Larghezza = (FoglioStampa.BaseAreaStampa())
        DatiStampa(i).DisegnaRettangolo = True
        DatiStampa(i).RapportoAltezzaRiga = -1
        DatiStampa(i).AllineamentoF = StringAlignment.Center

        ' The method always returns True. Failures show up only as exceptions, such as a missing
        ' row column or an array too short for slot 117.
        IndiceCor = i
        Return True
    End Function

#End Region


End Module
