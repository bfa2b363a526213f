' Builds the layout of a pension summary section by filling an array of TipoDatiStampa
' descriptors, one per label, value box or separator line, without drawing anything itself. The
' caller passes the array, a DataTable of service periods and a DataRow of summary values. Labels,
' years, months, days, percentages and dates are copied into the descriptors as text, together
' with position, width, font, alignment and rectangle flags. Horizontal positions are fixed
' offsets from the left edge of FoglioStampa's print area, converted through
' TrasformainCentPollici. A single vertical cursor moves down in multiples of Altezza9, section by
' section. Slots are filled in strict order by one running counter, and the last slot used is
' handed back through IndiceCor.
Partial Public Class ClsStampaCorpoReporter

    ''' <summary>
    ''' Fills DatiStampa from slot 1 upward and never writes slot 0. Through the ByRef IndiceCor it
    ''' reports the last slot written, which is 117 when the method runs to the end, so the array
    ''' needs at least 118 elements or an IndexOutOfRangeException stops the call. The only Return
    ''' gives True, so problems surface as exceptions rather than as False. For example,
    ''' DataRow.Item throws when a named column is absent.
    ''' </summary>
    Friend Function StampaCorpoDatiUtiliPensione(ByVal DatiStampa() As TipoDatiStampa, ByVal TabellaDatiPensione As DataTable, ByVal RigaDatiUtiliPensione As DataRow, ByRef IndiceCor As Integer) As Boolean
        ' Every vertical step below is a multiple of this row height, so changing Altezza9
        ' stretches or shrinks the whole section while all horizontal offsets stay as they are.
        Dim AltezzaRiga As Integer = Altezza9
        Dim BaseAreaStampa As Integer = FoglioStampa.BaseAreaStampa
        Dim AreaDatiPosizIniz As New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        Dim AreaDatiPosizFin As New Point(FoglioStampa.PosiXFIn, FoglioStampa.PosiYFin)

        ' All X positions are offsets from the left edge of the print area. Only the top-left
        ' corner of the area is used to place entries; widths of separators come from
        ' FoglioStampa.BaseAreaStampa.
        Dim Xp As Integer = AreaDatiPosizIniz.X
        ' Labels start at 15 and the second column at 105. The AA, MM and GG value columns start
        ' at 135, 145 and 155, and those 10-unit steps equal the default box width set in the
        ' initialising loop, so the three value boxes sit edge to edge.
        Dim PosiX1 As Integer = Xp + TrasformainCentPollici(15)
        Dim PosiX2 As Integer = Xp + TrasformainCentPollici(105)
        Dim PosiX3 As Integer = Xp + TrasformainCentPollici(135)
        Dim PosiX4 As Integer = Xp + TrasformainCentPollici(145)
        Dim PosiX5 As Integer = Xp + TrasformainCentPollici(155)

        Dim Tipo As String()

        ' New String(19) gives indices 0 to 19, but only 1 to 18 are filled and each index is a
        ' row code. Code 1 is printed from the summary row, 2 to 14 are looked up in
        ' TabellaDatiPensione by CodiceDato, 15 and 16 are the totals, and 17 and 18 are the
        ' cumulation rows; indices 0 and 19 stay Nothing.
        Tipo = New String(19) {}
        Tipo(1) = "Servizio di ruolo (dalla data di immissione economica)"
        Tipo(2) = "Servizio non di ruolo in conto entrata tesoro"
        Tipo(3) = "Servizio riunito o riunibile"
        Tipo(4) = "Servizio ricongiungibile per iscrizione INPDAP"
        Tipo(5) = "Servizio non di ruolo riscattato e/o computato"
        Tipo(6) = "Servizio non di ruolo riscattabile e/o computabile"
        Tipo(7) = "Periodi ricongiunti ai sensi della legge 29/70 e 45/90"
        Tipo(8) = "Durata legale corso studi"
        Tipo(9) = "Servizio militare"
        Tipo(10) = "Supervalutazioni precedenti il 31/12/92"
        Tipo(11) = "Supervalutazioni tra il 01/01/93 ed il 31/12/1995"
        Tipo(12) = "Supervalutazioni tra il 01/01/96 ed il 31/12/1997"
        Tipo(13) = "Supervalutazioni tra il 01/01/1998  ed il 31/12/2011"
        Tipo(14) = "Supervalut. dopo 31/12/2011 "
        Tipo(15) = "Totale Utile al data di Pensionamento: Pensione"
        Tipo(16) = "Totale Utile al data di Pensionamento: Buonuscita"
        Tipo(17) = "Totalizzazione - Cumulo"
        Tipo(18) = "Servizi con Cumulo - data Termine Lavoro:  Pensione "

        ' inizializzo la struttura
        For Cont As Integer = 1 To DatiStampa.Count - 1
            ' Every slot from 1 to the end of the array is reset, not only the ones filled below.
            ' Slots this call never overwrites therefore carry their own index number as
            ' right-aligned text in a drawn 10-unit box. Any property not set again later, such as
            ' the width of the AA, MM and GG header cells, keeps these defaults.
            With DatiStampa(Cont)
                .Font = Font9
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 1
                .Larghezza = TrasformainCentPollici(10)
                ' The text width is kept one unit narrower than the box width. Later entries that
                ' set only name, text and position inherit both widths and the right alignment.
                .LarghezzaF = TrasformainCentPollici(9)
                .AllineamentoF = StringAlignment.Far
                .Testo = Cont.ToString
            End With
        Next

        ' The cursor starts 50 converted units below the top of the print area. Every later step
        ' moves it only downward, so the order of the blocks in this method is their order on the
        ' page.
        Dim PosiY As Integer = AreaDatiPosizIniz.Y + TrasformainCentPollici(50)

        ' IndiceDato is the single slot counter, and each entry increments it before use.
        ' Inserting or removing an entry shifts every later slot, including the IndiceCor values
        ' 112 and 117.
        Dim IndiceDato As Integer = 1
        ' descrizione --------------------------------------------------------------------------------------------------------------------------------------- 
        With DatiStampa(IndiceDato)
            .Nome = "DataPensione"
            .Testo = "Data Pensione"
            .PosiX = PosiX1
            .PosiY = PosiY
            ' The 90-unit width overrides the 10-unit default, so the caption runs from PosiX1 to
            ' Xp + 105, where the second column begins.
            .LarghezzaF = TrasformainCentPollici(90)
            .Larghezza = TrasformainCentPollici(90)
            .AllineamentoF = StringAlignment.Near
            .Font = Font9I
        End With

        IndiceDato += 1
        ' data pensione --------------------------------------------------------------------------------------------------------------------------------------- 
        With DatiStampa(IndiceDato)
            .Nome = "DataPensione"
            ' The date is placed at the AA column, 25 units wide and centered. It covers Xp + 135
            ' to Xp + 160, so it spans the AA and MM columns and part of GG rather than following
            ' their boxes.
            .Testo = RigaDatiUtiliPensione("DataPensione")
            .PosiX = PosiX3
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(25)
            .Larghezza = TrasformainCentPollici(25)
            .AllineamentoF = StringAlignment.Center
        End With

        ' la segno e mi trasporto giù ------------------------------------------------------------------------------------------------------------------

        PosiY = PosiY + (AltezzaRiga * 3)

        ' Separator entry, three rows below the date. It has empty text, the full print-area width
        ' starting at Xp, and RapportoAltezzaRiga -1, which is the combination every Linea entry
        ' in this method uses.
        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "Linea"
            .Testo = ""
            .PosiX = Xp
            .PosiY = PosiY
            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = -1
            .AllineamentoF = StringAlignment.Center
        End With

        ' This increment leaves slot 4 untouched by this method, so it keeps the loop defaults:
        ' text "4" and DisegnaRettangolo True. The column headings start at slot 5.
        IndiceDato += 1
        ' mi trasporto giù ----------------------------------------------------------------------------------------------------------------------------
        PosiY = PosiY + (AltezzaRiga * 3)

        IndiceDato += 1
        ' descrizione --------------------------------------------------------------------------------------------------------------------------------------- 
        With DatiStampa(IndiceDato)
            ' Heading row for the service table. All four entries have DisegnaRettangolo False,
            ' unlike the boxed value cells beneath them.
            .Nome = "TipoServizi"
            .Testo = "Tipo servizi"
            .PosiX = PosiX1
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(90)
            .Larghezza = TrasformainCentPollici(90)
            .DisegnaRettangolo = False
            .ColoraRettangolo = False
            .AllineamentoF = StringAlignment.Center
        End With

        ' Descrizione Anni

        IndiceDato += 1
        ' Only name, text, position, alignment and the rectangle flag are set. The 10 and 9 unit
        ' widths therefore come from the initialising loop, and the heading matches the width of
        ' the value boxes in its column.
        With DatiStampa(IndiceDato)
            .Nome = "TipoAnno"
            .Testo = "AA"
            .PosiX = PosiX3
            .PosiY = PosiY
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Center
        End With

        ' Descrizione Mesi
        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "TipoMese"
            .Testo = "MM"
            .PosiX = PosiX4
            .PosiY = PosiY
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Center
        End With

        ' Descrizione Giorni

        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "TipoGiorni"
            .Testo = "GG"
            .PosiX = PosiX5
            .PosiY = PosiY
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Center
        End With

        ' increment

        PosiY = PosiY + (AltezzaRiga * 2)

        ' stampa riga servizio di ruolo ----------------------------------------------------------------------------------------------------------------

        IndiceDato += 1
        ' Row code 1 is not looked up in TabellaDatiPensione; its years, months and days come from
        ' the RuoloPensione columns of RigaDatiUtiliPensione. Its label keeps the default Font9,
        ' while the loop labels use Font9I.
        With DatiStampa(IndiceDato)
            ' Nome is built from IndiceDato, which is 9 at this point, giving ServiziRuolo9. The
            ' loop below builds its label names from the row code, and for code 9 it produces the
            ' same ServiziRuolo9.
            .Nome = "ServiziRuolo" & IndiceDato.ToString
            .Testo = Tipo(1)
            .PosiX = PosiX1
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(90)
            .Larghezza = TrasformainCentPollici(90)
            .AllineamentoF = StringAlignment.Near
        End With

        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "TipoAnno" & IndiceDato.ToString
            ' These three cells keep the loop defaults: right alignment and 10-unit boxes. The
            ' column value is used as text whatever it is, so a 0 is shown here, whereas the loop
            ' rows blank out zeros.
            .Testo = RigaDatiUtiliPensione.Item("AnniRuoloPensione")
            .PosiX = PosiX3
            .PosiY = PosiY
        End With

        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "TipoMese" & IndiceDato.ToString
            .Testo = RigaDatiUtiliPensione.Item("MesiRuoloPensione")
            .PosiX = PosiX4
            .PosiY = PosiY
        End With

        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "TipoGiorni" & IndiceDato.ToString
            .Testo = RigaDatiUtiliPensione.Item("GiorniRuoloPensione")
            .PosiX = PosiX5
            .PosiY = PosiY
        End With


        ' stampa righe degli altri servizi ----------------------------------------------------------------------------------
        Dim Indice As Integer

        ' Codes 2 to 14 each take four slots (label, years, months, days), which is 52 slots in
        ' all, numbered 13 to 64.
        For Indice = 2 To 14

            ' incremento
            Select Case Indice
                ' An extra half row before codes 3, 7, 10 and 14 splits the service types into the
                ' visual groups 2, 3–6, 7–9, 10–13 and 14.
                Case 3, 7, 10, 14
                    ' AltezzaRiga * 1.5 is a Double, and storing the sum back into the Integer
                    ' PosiY rounds it with halves going to even. For example, PosiY 100 with
                    ' AltezzaRiga 15 gives 122.5, which is stored as 122.
                    PosiY = PosiY + (AltezzaRiga * 1.5)
                Case Else
                    PosiY = PosiY + AltezzaRiga
            End Select

            ' The explicit = 0 matters here. A VB local declared inside a loop without an
            ' initializer keeps its value between passes, so without it a code with no matching
            ' row would show the previous code's figures.
            Dim AnniTab As Integer = 0
            Dim MesiTab As Integer = 0
            Dim GiorniTab As Integer = 0
            ' vado a prendere la riga con Codice dato uguale all'indice
            Dim ArRigheSelez As DataRow() = TabellaDatiPensione.Select("ValidoPensione = 'True'  and " & "CodiceDato ='" & Indice & "'")

            ' Only the first returned row is read, and any further rows with the same code are
            ' ignored. When no row matches, all three values stay 0.
            If ArRigheSelez.Length > 0 Then
                ' Each field is read in its own Try. One value that cannot be converted, such as
                ' DBNull to Integer, then sets only that field to 0 and the other two still print.
                Try
                    AnniTab = ArRigheSelez(0).Item("Anni")
                Catch ex As Exception
                    AnniTab = 0
                End Try
                Try
                    MesiTab = ArRigheSelez(0).Item("Mesi")
                Catch ex As Exception
                    MesiTab = 0
                End Try
                Try
                    GiorniTab = ArRigheSelez(0).Item("Giorni")
                Catch ex As Exception
                    GiorniTab = 0
                End Try
            End If

            ' Descrizione dato

            IndiceDato += 1
            ' Loop labels take the row code in Nome, the text from Tipo and the Font9I font, and
            ' span 90 units like the row-1 label.
            With DatiStampa(IndiceDato)
                .Nome = "ServiziRuolo" & Indice.ToString
                .Testo = Tipo(Indice)
                .PosiX = PosiX1
                .PosiY = PosiY
                .LarghezzaF = TrasformainCentPollici(90)
                .Larghezza = TrasformainCentPollici(90)
                .AllineamentoF = StringAlignment.Near
                .Font = Font9I
            End With

            ' anni

            IndiceDato += 1
            With DatiStampa(IndiceDato)
                .Nome = "TipoAnno" & Indice.ToString
                ' Only positive values are printed. Zero, including a value forced to 0 by a
                ' failed read or a missing row, leaves an empty box. For example, Anni 0, Mesi 4
                ' and Giorni 12 show a blank year box beside 4 and 12.
                If AnniTab > 0 Then
                    .Testo = AnniTab.ToString
                Else
                    .Testo = ""
                End If
                .PosiX = PosiX3
                .PosiY = PosiY
            End With

            ' mesi

            IndiceDato += 1
            With DatiStampa(IndiceDato)
                .Nome = "TipoMese" & Indice.ToString
                If MesiTab > 0 Then
                    .Testo = MesiTab.ToString
                Else
                    .Testo = ""
                End If
                .PosiX = PosiX4
                .PosiY = PosiY
            End With

            ' giorni

            IndiceDato += 1
            With DatiStampa(IndiceDato)
                .Nome = "TipoGiorni" & Indice.ToString
                If GiorniTab > 0 Then
                    .Testo = GiorniTab.ToString
                Else
                    .Testo = ""
                End If
                .PosiX = PosiX5
                .PosiY = PosiY
            End With

        Next

        ' lo incremento
        PosiY = PosiY + AltezzaRiga

        ' da qui in avanti i totali
        For Indice = 15 To 16

            ' incremento
            Select Case Indice
                ' Indice is only 15 or 16 in this loop, so the case list never matches and each
                ' total row moves down one AltezzaRiga. Together with the single step taken before
                ' the loop, that leaves two rows above the first total.
                Case 3, 7, 10, 14
                    PosiY = PosiY + (AltezzaRiga * 2)
                Case Else
                    PosiY = PosiY + AltezzaRiga
            End Select

            ' Descrizione dato

            IndiceDato += 1
            With DatiStampa(IndiceDato)
                .Nome = "ServiziRuolo" & Indice.ToString
                .Testo = Tipo(Indice)
                ' Total labels are indented 10 units and shortened to 80. They therefore end at
                ' PosiX1 + 90, which is Xp + 105, the same right edge as the 90-unit labels above.
                .PosiX = PosiX1 + TrasformainCentPollici(10)
                .PosiY = PosiY
                .LarghezzaF = TrasformainCentPollici(80)
                .Larghezza = TrasformainCentPollici(80)
                .AllineamentoF = StringAlignment.Near
                .Font = Font9I
            End With

            ' anni

            IndiceDato += 1
            With DatiStampa(IndiceDato)
                .Nome = "TipoAnno" & Indice.ToString
                ' Code 15 reads the TotaliPensione columns and code 16 the TotaliBuonuscita
                ' columns. Unlike the loop above, the value is printed as it is, zero included,
                ' and ToString on DBNull gives an empty string.
                If Indice = 15 Then
                    .Testo = (RigaDatiUtiliPensione.Item("AnniTotaliPensione")).ToString
                Else
                    .Testo = (RigaDatiUtiliPensione.Item("AnniTotaliBuonuscita")).ToString
                End If
                .PosiX = PosiX3
                .PosiY = PosiY
            End With

            ' mesi

            IndiceDato += 1
            With DatiStampa(IndiceDato)
                .Nome = "TipoMese" & Indice.ToString
                If Indice = 15 Then
                    .Testo = (RigaDatiUtiliPensione.Item("MesiTotaliPensione")).ToString
                Else
                    .Testo = (RigaDatiUtiliPensione.Item("MesiTotaliBuonuscita")).ToString
                End If
                .PosiX = PosiX4
                .PosiY = PosiY
            End With

            ' giorni

            IndiceDato += 1
            With DatiStampa(IndiceDato)
                .Nome = "TipoGiorni" & Indice.ToString
                If Indice = 15 Then
                    .Testo = (RigaDatiUtiliPensione.Item("GiorniTotaliPensione")).ToString
                Else
                    .Testo = (RigaDatiUtiliPensione.Item("GiorniTotaliBuonuscita")).ToString
                End If
                .PosiX = PosiX5
                .PosiY = PosiY
            End With
        Next

        ' incremento
        PosiY = PosiY + (AltezzaRiga * 2)

        ' descrizione --------------------------------------------------------------------------------------------------------------------------------------- 
        IndiceDato += 1
        With DatiStampa(IndiceDato)
            ' The Tipo(17) label sits at PosiX1 with no indent. Like row 1, its Nome uses
            ' IndiceDato, which is 73 here, giving ServiziRuolo73.
            .Nome = "ServiziRuolo" & IndiceDato.ToString
            .Testo = Tipo(17)
            .PosiX = PosiX1
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(90)
            .Larghezza = TrasformainCentPollici(90)
            .AllineamentoF = StringAlignment.Near
            .Font = Font9I
        End With

        ' anni
        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "TipoAnno" & IndiceDato.ToString
            ' The years for this row come from DatiAnagrafe.C_Pensione_CalcoliDatiUtili, called
            ' with 15 and True, rather than from the data row. The result is first tested as the
            ' If condition, and only when that test passes is the same call made again to supply
            ' the text. The box stays empty whenever the result converts to False.
            If DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Anni(15, True) Then
                .Testo = (DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Anni(15, True)).ToString
            Else
                .Testo = ""
            End If
            .PosiX = PosiX3
            .PosiY = PosiY
        End With

        ' mesi

        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "TipoMese" & IndiceDato.ToString
            ' Months follow the same pattern through Mesi, again called twice with the same
            ' arguments.
            If DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Mesi(15, True) Then
                .Testo = (DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Mesi(15, True)).ToString
            Else
                .Testo = ""
            End If
            .PosiX = PosiX4
            .PosiY = PosiY
        End With

        ' giorni

        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "TipoGiorni" & IndiceDato.ToString
            ' Days follow the same pattern through Giorni, again called twice with the same
            ' arguments.
            If DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Giorni(15, True) Then
                .Testo = (DatiAnagrafe.C_Pensione_CalcoliDatiUtili.Giorni(15, True)).ToString
            Else
                .Testo = ""
            End If
            .PosiX = PosiX5
            .PosiY = PosiY
        End With

        ' incremento
        PosiY = PosiY + (AltezzaRiga * 2)

        ' stampa riga servizi con cumulo
        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "ServiziRuolo" & IndiceDato.ToString
            .Testo = Tipo(18)
            ' Tipo(18) uses the indented 80-unit label like the totals and sits two rows below the
            ' Tipo(17) row.
            .PosiX = PosiX1 + TrasformainCentPollici(10)
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(80)
            .Larghezza = TrasformainCentPollici(80)
            .AllineamentoF = StringAlignment.Near
            .Font = Font9I
        End With

        ' anni

        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "TipoAnno" & IndiceDato.ToString
            ' The TotaliPensioneConCumulo columns are printed with no zero check, just as the
            ' totals for codes 15 and 16 are.
            .Testo = (RigaDatiUtiliPensione.Item("AnniTotaliPensioneConCumulo")).ToString
            .PosiX = PosiX3
            .PosiY = PosiY
        End With

        ' mesi

        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "TipoMese" & IndiceDato.ToString
            .Testo = (RigaDatiUtiliPensione.Item("MesiTotaliPensioneConCumulo")).ToString
            .PosiX = PosiX4
            .PosiY = PosiY
        End With

        ' giorni

        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "TipoGiorni" & IndiceDato.ToString
            .Testo = (RigaDatiUtiliPensione.Item("GiorniTotaliPensioneConCumulo")).ToString
            .PosiX = PosiX5
            .PosiY = PosiY
        End With

        ' incremento
        PosiY = PosiY + (AltezzaRiga * 3)

        ' la segno e mi trasporto giù ----------------------------------------------------------------------------------------------------------------------
        IndiceDato += 1
        ' Second separator, three rows below the cumulation row, closing the service table.
        With DatiStampa(IndiceDato)
            .Nome = "Linea"
            .Testo = ""
            .PosiX = Xp
            .PosiY = PosiY
            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = -1
            .AllineamentoF = StringAlignment.Center
        End With

        ' As after the first separator, this increment leaves slot 82 with the loop defaults, and
        ' the percentage block starts at slot 83.
        IndiceDato += 1
        ' mi trasporto giù ----------------------------------------------------------------------------------------------------------------------------
        PosiY = PosiY + (AltezzaRiga * 3)

        IndiceDato += 1
        ' descrizione --------------------------------------------------------------------------------------------------------------------------------------- 
        With DatiStampa(IndiceDato)
            ' The 70-unit header runs from PosiX1 to PosiX1 + 70, which is exactly where the Perc
            ' column ends (55 + 15). It therefore spans the label column and the AA, MM and Perc
            ' headings below it.
            .Nome = "Percentuali"
            .Testo = "PercentualiPensione"
            .PosiX = PosiX1
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(70)
            .Larghezza = TrasformainCentPollici(70)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center
        End With
        ' altezza

        PosiY = PosiY + (AltezzaRiga * 1.5)

        IndiceDato += 1
        ' descrizione --------------------------------------------------------------------------------------------------------------------------------------- 
        With DatiStampa(IndiceDato)
            .Nome = "AnniP"
            .Testo = "AA"
            ' The headings sit at PosiX1 + 35, + 45 and + 55. The cut-off rows below (Fine 92, 95,
            ' 97 and 2011) reuse exactly these offsets, so their values line up under the
            ' headings.
            .PosiX = PosiX1 + TrasformainCentPollici(35)
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(10)
            .Larghezza = TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center
        End With
        IndiceDato += 1
        ' descrizione --------------------------------------------------------------------------------------------------------------------------------------- 
        With DatiStampa(IndiceDato)
            .Nome = "MesiP"
            .Testo = "MM"
            .PosiX = PosiX1 + TrasformainCentPollici(45)
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(10)
            .Larghezza = TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center
        End With
        IndiceDato += 1
        ' descrizione --------------------------------------------------------------------------------------------------------------------------------------- 
        With DatiStampa(IndiceDato)
            .Nome = "PercP"
            .Testo = "Perc"
            .PosiX = PosiX1 + TrasformainCentPollici(55)
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(15)
            .Larghezza = TrasformainCentPollici(15)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center
        End With

        ' A half-row step with the same Double-to-Integer rounding as in the service table.
        PosiY = PosiY + (AltezzaRiga * 1.5)
        ' comincio a stampare la percentuale
        IndiceDato += 1
        ' descrizione --------------------------------------------------------------------------------------------------------------------------------------- 
        With DatiStampa(IndiceDato)
            ' Each cut-off row is a 25-unit label followed by years, months and a percentage.
            ' Years and months are right aligned with an 8-unit text width inside a 10-unit box,
            ' while the percentage is centered in 15 units.
            .Nome = "Fine92"
            .Testo = "Fine 92"
            .PosiX = PosiX1
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(25)
            .Larghezza = TrasformainCentPollici(25)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Near
        End With
        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "Anni92"
            .Testo = (RigaDatiUtiliPensione.Item("Fine92Anni")).ToString
            ' Years and months come from the Fine92 columns via ToString, so an empty column gives
            ' an empty box rather than 0.
            .PosiX = PosiX1 + TrasformainCentPollici(35)
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Far
        End With
        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "Mesi92"
            .Testo = (RigaDatiUtiliPensione.Item("Fine92Mesi")).ToString
            .PosiX = PosiX1 + TrasformainCentPollici(45)
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Far
        End With
        ' il separatore è messo direttamente nella funzione di stampa
        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "PercP92"
            ' Only the percentage goes through Format with the ##.##0 pattern; years and months
            ' use plain ToString.
            .Testo = Format((RigaDatiUtiliPensione.Item("Fine92Perc")), "##.##0")
            .PosiX = PosiX1 + TrasformainCentPollici(55)
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(15)
            .Larghezza = TrasformainCentPollici(15)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center
        End With

        ' --------------------------------------------------------------------------------------------------------------------------------------- 
        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "EtiTipoPensione"
            .Testo = "Tipo calcolo Pensione"
            ' The second column shares the Fine 92 line because PosiY is not advanced before this
            ' entry. It holds a 38-unit label at PosiX2 (Xp + 105) and a value at PosiX2 + 43,
            ' which leaves a 5-unit gap between them.
            .PosiX = PosiX2
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(38)
            .Larghezza = TrasformainCentPollici(38)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Near
        End With

        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "TipoPensione"
            .Testo = (RigaDatiUtiliPensione.Item("TipoCalcoloPensione")).ToString
            ' The calculation type is shown as text taken directly from TipoCalcoloPensione,
            ' centered in 20 units.
            .PosiX = PosiX2 + TrasformainCentPollici(43)
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(20)
            .Larghezza = TrasformainCentPollici(20)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center
        End With

        ' One row down. From here on, each cut-off row shares its line with one second-column
        ' item: Fine 95 with the age, Fine 97 with the contributory percentage, and Fine 2011 with
        ' the Buonuscita years.
        PosiY = PosiY + AltezzaRiga
        ' Fine 95
        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "Fine95"
            .Testo = "Fine 95"
            .PosiX = PosiX1
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(25)
            .Larghezza = TrasformainCentPollici(25)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Near
        End With
        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "Anni95"
            .Testo = (RigaDatiUtiliPensione.Item("Fine95Anni")).ToString
            .PosiX = PosiX1 + TrasformainCentPollici(35)
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Far
        End With

        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "Mesi95"
            .Testo = (RigaDatiUtiliPensione.Item("Fine95Mesi")).ToString
            .PosiX = PosiX1 + TrasformainCentPollici(45)
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Far
        End With

        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "PercP95"
            .Testo = Format((RigaDatiUtiliPensione.Item("Fine95Perc")), "##.##0")
            .PosiX = PosiX1 + TrasformainCentPollici(55)
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(15)
            .Larghezza = TrasformainCentPollici(15)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center
        End With

        ' --------------------------------------------------------------------------------------------------------------------------------------- 

        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "EtiEta"
            .Testo = "Età (fine anno) A/M"
            .PosiX = PosiX2
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(38)
            .Larghezza = TrasformainCentPollici(38)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Near
        End With

        ' anni
        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "EtaAnni"
            ' Age years and months occupy two 10-unit boxes at PosiX2 + 43 and PosiX2 + 53, the
            ' first ending where the second begins.
            .Testo = (RigaDatiUtiliPensione.Item("EtaAnniFineAnnoPensione")).ToString
            .PosiX = PosiX2 + TrasformainCentPollici(43)
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(10)
            .Larghezza = TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center
        End With

        IndiceDato += 1
        ' mesi
        With DatiStampa(IndiceDato)
            .Nome = "EtaMesi"
            .Testo = (RigaDatiUtiliPensione.Item("EtaMesiFineAnnoPensione")).ToString
            .PosiX = PosiX2 + TrasformainCentPollici(53)
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(10)
            .Larghezza = TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center
        End With
        ' altezza
        PosiY = PosiY + AltezzaRiga

        ' stampa riga Fine 97

        IndiceDato += 1
        ' descrizione --------------------------------------------------------------------------------------------------------------------------------------- 
        With DatiStampa(IndiceDato)
            .Nome = "Fine97"
            .Testo = "Fine 97"
            .PosiX = PosiX1
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(25)
            .Larghezza = TrasformainCentPollici(25)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Near
        End With

        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "Anni97"
            .Testo = (RigaDatiUtiliPensione.Item("Fine97Anni")).ToString
            .PosiX = PosiX1 + TrasformainCentPollici(35)
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Far
        End With

        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "Mesi97"
            .Testo = (RigaDatiUtiliPensione.Item("Fine97Mesi")).ToString
            .PosiX = PosiX1 + TrasformainCentPollici(45)
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Far
        End With

        ' il separatore è messo direttamente nella funzione di stampa

        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "PercP97"
            .Testo = Format((RigaDatiUtiliPensione.Item("Fine97Perc")), "##.##0")
            .PosiX = PosiX1 + TrasformainCentPollici(55)
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(15)
            .Larghezza = TrasformainCentPollici(15)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center
        End With

        ' --------------------------------------------------------------------------------------------------------------------------------------- 
        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "EtiPerCont"
            .Testo = "Percentuale Contributivo"
            .PosiX = PosiX2
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(38)
            .Larghezza = TrasformainCentPollici(38)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Near
        End With

        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "PercCont"
            ' This uses the same ##.##0 pattern as the cut-off percentages, but it is right
            ' aligned in a 20-unit box, whereas those are centered.
            .Testo = Format((RigaDatiUtiliPensione.Item("PercentualeContributivo")), "##.##0")
            .PosiX = PosiX2 + TrasformainCentPollici(43)
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(20)
            .Larghezza = TrasformainCentPollici(20)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Far
        End With

        ' divido sempre i contributivi
        PosiY = PosiY + AltezzaRiga
        ' stampa riga Fine 2011
        ' descrizione --------------------------------------------------------------------------------------------------------------------------------------- 
        IndiceDato += 1
        ' The Fine 2011 row has the same offsets and widths as the earlier cut-off rows and reads
        ' the Fine2011 columns.
        With DatiStampa(IndiceDato)
            .Nome = "Eti2011"
            .Testo = "Fine 2011"
            .PosiX = PosiX1
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(25)
            .Larghezza = TrasformainCentPollici(25)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Near
        End With
        ' --------------------------------------------------------------------------------------------------------------------------------------- 

        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "Anni2011"
            .Testo = (RigaDatiUtiliPensione.Item("Fine2011Anni")).ToString
            .PosiX = PosiX1 + TrasformainCentPollici(35)
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Far
        End With

        ' --------------------------------------------------------------------------------------------------------------------------------------- 

        IndiceDato += 1
        With DatiStampa(IndiceDato)
            ' Names in this row are Eti2011, Anni2011, Mesi11 and PercP11. A lookup by Nome has to
            ' use these exact strings.
            .Nome = "Mesi11"
            .Testo = (RigaDatiUtiliPensione.Item("Fine2011Mesi")).ToString
            .PosiX = PosiX1 + TrasformainCentPollici(45)
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(8)
            .Larghezza = TrasformainCentPollici(10)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Far
        End With

        ' --------------------------------------------------------------------------------------------------------------------------------------- 

        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "PercP11"
            .Testo = Format((RigaDatiUtiliPensione.Item("Fine2011Perc")), "##.##0")
            .PosiX = PosiX1 + TrasformainCentPollici(55)
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(15)
            .Larghezza = TrasformainCentPollici(15)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center
        End With

        ' --------------------------------------------------------------------------------------------------------------------------------------- 
        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "EtiBuonuscita"
            .Testo = "Buonuscita anni utili"
            .PosiX = PosiX2
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(38)
            .Larghezza = TrasformainCentPollici(38)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Near
        End With

        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "AnniTFS"
            ' AnniUtiliBuonuscita is shown as a single value with no month or day cell, right
            ' aligned in a 20-unit box.
            .Testo = (RigaDatiUtiliPensione.Item("AnniUtiliBuonuscita")).ToString
            .PosiX = PosiX2 + TrasformainCentPollici(43)
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(20)
            .Larghezza = TrasformainCentPollici(20)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Far
        End With

        ' --------------------------------------------------------------------------------------------------------------------------------------- 
        ' segnalo per la stampa della linea

        PosiY = PosiY + (AltezzaRiga * 4)
        ' The third separator comes four rows below the Fine 2011 line.
        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "Linea"
            .Testo = ""
            .PosiX = Xp
            .PosiY = PosiY
            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = -1
            .AllineamentoF = StringAlignment.Center
        End With
        ' IndiceCor is set here to the slot of this separator, 112. It is set again at the end to
        ' 117, which is the value the caller sees on a normal return.
        IndiceCor = IndiceDato

        ' Two rows below the separator comes the dates line, the last content of the section.
        PosiY = PosiY + (AltezzaRiga * 2)

        ' --------------------------------------------------------------------------------------------------------------------------------------- 
        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "EtiPensioneAnticipata"
            .Testo = "Pensione Anticipata"
            .PosiX = PosiX1
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(35)
            .Larghezza = TrasformainCentPollici(35)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Near
        End With

        ' --------------------------------------------------------------------------------------------------------------------------------------- 
        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "PensioneAnticipata"
            ' The anticipated-retirement date goes in the left column, with a 35-unit label and
            ' its value at PosiX1 + 40. It is taken with ToString, so its text is whatever the
            ' column's value produces.
            .Testo = (RigaDatiUtiliPensione.Item("DataPensioneAnzianita")).ToString
            .PosiX = PosiX1 + TrasformainCentPollici(40)
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(20)
            .Larghezza = TrasformainCentPollici(20)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center
        End With

        ' --------------------------------------------------------------------------------------------------------------------------------------- 
        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "EtiPensioneVecchiaia"
            .Testo = "Pensione Vecchiaia"
            .PosiX = PosiX2
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(38)
            .Larghezza = TrasformainCentPollici(38)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Near
        End With

        ' --------------------------------------------------------------------------------------------------------------------------------------- 
        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "PensioneVecchiaia"
            ' The old-age date goes in the second column on the same line, placed like the other
            ' second-column values at PosiX2 + 43 and 20 units wide.
            .Testo = (RigaDatiUtiliPensione.Item("DataPensioneVecchiaia")).ToString
            .PosiX = PosiX2 + TrasformainCentPollici(43)
            .PosiY = PosiY
            .LarghezzaF = TrasformainCentPollici(20)
            .Larghezza = TrasformainCentPollici(20)
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = 1
            .AllineamentoF = StringAlignment.Center
        End With
        ' --------------------------------------------------------------------------------------------------------------------------------------- 
        ' segnalo per la stampa della linea

        PosiY = PosiY + (AltezzaRiga * 2)
        ' The last separator, two rows below the dates, closes the section; its slot, 117, becomes
        ' the final IndiceCor.
        IndiceDato += 1
        With DatiStampa(IndiceDato)
            .Nome = "Linea"
            .Testo = ""
            .PosiX = Xp
            .PosiY = PosiY
            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .DisegnaRettangolo = True
            .RapportoAltezzaRiga = -1
            .AllineamentoF = StringAlignment.Center
        End With
        IndiceCor = IndiceDato
        ' Nothing here depends on the page size being exceeded: the method never checks PosiY
        ' against the bottom of the print area before returning.
        Return True

    End Function
End Class
