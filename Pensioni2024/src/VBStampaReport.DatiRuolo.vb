' Lays out three printed tables as cells in a caller-owned two-dimensional DatiStampa grid indexed
' (column, row); no drawing happens here. Each function builds column widths and left edges, fills
' one header cell per column, then one row of cells per DataRow of the table it is given. Vertical
' positions start from the print-area origin in FoglioStampa, and all distances pass through
' TrasformainCentPollici. StampaCorpoDatiRuolo and StampaCorpoDatiPrevisioni fill ten columns from
' the same record fields under different header labels, while StampaCorpoDatiPreRuolo fills nine
' columns with per-column alignment and a double-height header. Errors while filling record rows
' are reported through MostraErrore and make the function return False.
Partial Module VBStampaReport
    ''' <summary>
    ''' Fills header and record cells for a ten-column grid. For each cell it sets the text, font,
    ''' pens, alignment, width and X/Y position, so the grid can be rendered later. IndiceCor and e
    ''' are not read here.
    ''' </summary>
    Friend Function StampaCorpoDatiRuolo(ByRef DatiStampa(,) As TipoDatiStampa, ByVal DatiRuolo As DataTable, ByRef IndiceCor As Integer, ByVal e As Drawing.Printing.PrintPageEventArgs) As Boolean
        ' ----------------------------------------
        ' Stampa Corpo con griglia
        ' ----------------------------------------
        Dim FontStampaPiccolo As Font = New Font("Arial", 9, FontStyle.Regular)
        Dim PenStampa As Pen = New Pen(Color.Black, 0.05)
        ' Font.Height is the font's line spacing as a whole number. It is the vertical step
        ' between record rows and the base for the gap under the header.
        Dim AltezzaRiga As Integer = FontStampaPiccolo.Height
        Dim AltezzaBase As Integer = FoglioStampa.BaseAreaStampa()
        ' Only the Y of this origin feeds the grid. Column X positions below are built up from
        ' TrasformainCentPollici(20), not offset by PuntoIniCor.X.
        Dim PuntoIniCor As New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        Dim PosiXFinCor As Integer = FoglioStampa.PosiXFIn
        Dim PosiYFinCor As Integer = FoglioStampa.PosiYFin
        Dim PosiXCor As Integer = PuntoIniCor.X
        Dim PosXCorF As Single = PosiXCor
        Dim PosiXMot As Integer = PosXCorF + TrasformainCentPollici(15)
        Dim PosiXData As Integer = PosXCorF + TrasformainCentPollici(105)
        Dim PosiXMans As Integer = PosXCorF + TrasformainCentPollici(135)
        Dim PosiXImpTComp As Integer = PosXCorF + TrasformainCentPollici(145)
        Dim PosiXImpTProv As Integer = PosXCorF + TrasformainCentPollici(155)
        Dim NumCol As Integer
        Dim PuntoYIniIntest As Integer
        Dim RigaCor As Integer
        ' The arrays are sized 0 to 10 but used only from index 1, so each column number maps
        ' directly to its slot.
        Dim NomiCampi(10) As String
        Dim VettIntestGriglia(10) As TipoDatiStampa
        Dim PosiXColonne(10), ColoneLarg(10) As Integer

        ' Prepara vettore intestazione dati ruolo stampa
        NomiCampi(1) = "Mot."
        NomiCampi(2) = "Data"
        NomiCampi(3) = "Mansione"
        NomiCampi(4) = "Posiz Retrib."
        NomiCampi(5) = "Scatto"
        NomiCampi(6) = "Posiz Retrib."
        NomiCampi(7) = "Ore Fatte"
        NomiCampi(8) = "Ore Aggiuntive"
        NomiCampi(9) = "Ore Mansione"
        NomiCampi(10) = "Imp. ad Pers."

        ' Larghezza Colonne
        ColoneLarg(1) = TrasformainCentPollici(10)
        ColoneLarg(2) = TrasformainCentPollici(20)
        ColoneLarg(3) = TrasformainCentPollici(50)
        ColoneLarg(4) = TrasformainCentPollici(10)
        ColoneLarg(5) = TrasformainCentPollici(15)
        ColoneLarg(6) = TrasformainCentPollici(10)
        ColoneLarg(7) = TrasformainCentPollici(10)
        ColoneLarg(8) = TrasformainCentPollici(10)
        ColoneLarg(9) = TrasformainCentPollici(10)
        ColoneLarg(10) = TrasformainCentPollici(20)

        ' Pos X Colonne
        PosiXColonne(1) = TrasformainCentPollici(20)
        For NumCol = 2 To 10
            PosiXColonne(NumCol) = PosiXColonne(NumCol - 1) + ColoneLarg(NumCol - 1)
        Next

        ' -----------------------------------------------
        ' Intestazione colonne griglia
        ' -----------------------------------------------
        RigaCor = 1
        ' Every header cell shares this Y, 60 units below the print-area origin, so the header
        ' still forms one visual line.
        PuntoYIniIntest = PuntoIniCor.Y + TrasformainCentPollici(60)
        For NumCol = 1 To 10
            DatiStampa(NumCol, RigaCor).Testo = NomiCampi(5)
            With DatiStampa(NumCol, RigaCor)
                .Nome = "NOme"
                .Testo = NomiCampi(NumCol)
                .Font = FontStampaPiccolo
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PenStampa
                .PennaTesto = PenStampa
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 1
                ' Larghezza and LarghezzaF both get the same column width, one as Integer and one
                ' as the float counterpart.
                .Larghezza = ColoneLarg(NumCol)
                .LarghezzaF = ColoneLarg(NumCol)
                ' Header text is centred, while record text below is right-aligned with Far.
                .AllineamentoF = StringAlignment.Center
                .PosiX = PosiXColonne(NumCol)
                .PosiY = PuntoYIniIntest
            End With
            RigaCor = RigaCor + 1
        Next 'Next Colonna

        ' The 1.5 multiplier produces a Double that is stored in an Integer, so VB rounds half to
        ' even. With AltezzaRiga 14 the gap is 21; with 15 it is 22.5, which rounds to 22.
        PuntoYIniIntest = PuntoYIniIntest + (AltezzaRiga * 1.5)
        ' This moves RigaCor from 11 to 12, so the first record uses row 12. The second bound of
        ' DatiStampa must reach 11 plus the number of records.
        RigaCor = RigaCor + 1
        ' Only the record loop is inside this Try. An out-of-range index or other failure while
        ' filling the header propagates to the caller.
        Try
            ' An empty table leaves only the header filled and still returns True. A DatiRuolo of
            ' Nothing throws here and is handled by the outer Catch.
            For Each Row As DataRow In DatiRuolo.Rows
                For NumCol = 1 To 10
                    ' This per-cell Try absorbs any failure in one column, such as a missing
                    ' column name, a DBNull value or an index outside DatiStampa. The loop then
                    ' moves to the next column and the Catch block does nothing.
                    Try


                        Select Case NumCol
                            Case 1
                                ' ToString turns a DBNull into an empty string. The CType(...,
                                ' String) conversions in the later cases throw
                                ' InvalidCastException on DBNull instead, which skips both the
                                ' text and the With block for that cell.
                                DatiStampa(1, RigaCor).Testo = Row("CodiceMotivazione").ToString
                            Case 2
                                DatiStampa(2, RigaCor).Testo = Row("DataInizio").ToString
                            Case 3
                                DatiStampa(3, RigaCor).Testo = CType(Row("NomeMansione"), String)
                            Case 4
                                DatiStampa(4, RigaCor).Testo = CType(Row("AnnoClasseStipendio"), String)
                            Case 5
                                DatiStampa(5, RigaCor).Testo = CType(Row("NomeClasseStipendio"), String)
                            Case 6
                                DatiStampa(6, RigaCor).Testo = CType(Row("PosizioneStipendio"), String)
                            Case 7
                                DatiStampa(7, RigaCor).Testo = CType(Row("OrarioSvolto"), String)
                            Case 8
                                DatiStampa(8, RigaCor).Testo = CType(Row("OreAggiuntive"), String)
                            Case 9
                                DatiStampa(9, RigaCor).Testo = CType(Row("OreMansione"), String)
                            Case 10
                                DatiStampa(10, RigaCor).Testo = CType(Row("ImportoAdpersonam"), String)
                        End Select
                        ' The With block runs only after the text assignment succeeds. Each record
                        ' cell's Nome is set to its column header label.
                        With DatiStampa(NumCol, RigaCor)
                            .Nome = NomiCampi(NumCol)
                            .Font = FontStampaPiccolo
                            .Coloretesto = Brushes.Black
                            .PennaRettangolo = PenStampa
                            .PennaTesto = PenStampa
                            .ColoreRettangolo = Brushes.Black
                            .ColoraRettangolo = False
                            .DisegnaRettangolo = True
                            .RapportoAltezzaRiga = 1
                            .Larghezza = ColoneLarg(NumCol)
                            .LarghezzaF = ColoneLarg(NumCol)
                            ' Record text is right-aligned inside each cell, including the
                            ' description column.
                            .AllineamentoF = StringAlignment.Far
                            .PosiX = PosiXColonne(NumCol)
                            .PosiY = PuntoYIniIntest
                        End With
                    Catch ex As Exception
                    End Try
                Next 'Next Colonna
                ' Each finished record moves down one grid row and one line height. Row 12 is at
                ' the data start Y, row 13 is AltezzaRiga lower, and so on.
                RigaCor = RigaCor + 1
                PuntoYIniIntest = PuntoYIniIntest + AltezzaRiga
            Next

        Catch ex As Exception
            ' This is reached only for failures outside the per-cell Try, such as iterating a
            ' Nothing table. The rows filled before the failure stay in DatiStampa.
            MostraErrore(ex, "", "")
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Works the same way as StampaCorpoDatiRuolo but with nine columns and different record
    ''' fields. Each data cell gets its own alignment, and the header row is twice the line height.
    ''' </summary>
    Friend Function StampaCorpoDatiPreRuolo(ByRef DatiStampa(,) As TipoDatiStampa, ByVal DatiPreRuolo As DataTable,
                                            ByRef IndiceCor As Integer, ByVal e As Drawing.Printing.PrintPageEventArgs) As Boolean
        ' ----------------------------------------
        ' Stampa Corpo con griglia
        ' ----------------------------------------
        Dim FontStampaPiccolo As Font = New Font("Arial", 9, FontStyle.Regular)
        Dim PenStampa As Pen = New Pen(Color.Black, 0.05)
        Dim AltezzaRiga As Integer = FontStampaPiccolo.Height
        Dim AltezzaBase As Integer = FoglioStampa.BaseAreaStampa()
        Dim PuntoIniCor As New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        Dim PosiXFinCor As Integer = FoglioStampa.PosiXFIn
        Dim PosiYFinCor As Integer = FoglioStampa.PosiYFin
        Dim PosiXCor As Integer = PuntoIniCor.X
        Dim PosXCorF As Single = PosiXCor
        Dim PosiXMot As Integer = PosXCorF + TrasformainCentPollici(15)
        Dim PosiXData As Integer = PosXCorF + TrasformainCentPollici(105)
        Dim PosiXMans As Integer = PosXCorF + TrasformainCentPollici(135)
        Dim PosiXImpTComp As Integer = PosXCorF + TrasformainCentPollici(145)
        Dim PosiXImpTProv As Integer = PosXCorF + TrasformainCentPollici(155)
        Dim NumCol As Integer
        Dim PuntoYIniIntest As Integer
        Dim RigaCor As Integer
        Dim NomiCampi(10) As String
        Dim VettIntestGriglia(10) As TipoDatiStampa
        Dim PosiXColonne(10), ColoneLarg(10) As Integer
        ' This ratio applies to the header only. It sets the header cells' RapportoAltezzaRiga and
        ' the gap before the first record, while record cells keep a ratio of 1.
        Dim RapportoAltezzaRiga As Integer

        ' Prepara vettore intestazione dati preruolo stampa
        NomiCampi(1) = "Mansione"
        NomiCampi(2) = "Data Inizio"
        NomiCampi(3) = "Data Finale"
        NomiCampi(4) = "Ore Fatte"
        NomiCampi(5) = "Ore Mansione"
        NomiCampi(6) = "Tipo Preruolo"
        NomiCampi(7) = "Anni"
        NomiCampi(8) = "Mesi"
        NomiCampi(9) = "Giorni"


        ' Larghezza Colonne
        ColoneLarg(1) = TrasformainCentPollici(50)
        ColoneLarg(2) = TrasformainCentPollici(20)
        ColoneLarg(3) = TrasformainCentPollici(20)
        ColoneLarg(4) = TrasformainCentPollici(13)
        ColoneLarg(5) = TrasformainCentPollici(13)
        ColoneLarg(6) = TrasformainCentPollici(35)
        ColoneLarg(7) = TrasformainCentPollici(9)
        ColoneLarg(8) = TrasformainCentPollici(9)
        ColoneLarg(9) = TrasformainCentPollici(9)

        ' Pos X Colonne
        PosiXColonne(1) = TrasformainCentPollici(15)
        For NumCol = 2 To 9
            PosiXColonne(NumCol) = PosiXColonne(NumCol - 1) + ColoneLarg(NumCol - 1)
        Next

        ' -----------------------------------------------
        ' Intestazione colonne griglia
        ' -----------------------------------------------
        RigaCor = 1
        PuntoYIniIntest = PuntoIniCor.Y + TrasformainCentPollici(60)
        ' Setting the ratio before the loop gives every header cell the same double height.
        RapportoAltezzaRiga = 2
        For NumCol = 1 To 9
            ' RigaCor advances per column as in StampaCorpoDatiRuolo. Header cell n is at (n, n)
            ' and RigaCor ends at 10.
            DatiStampa(NumCol, RigaCor).Testo = NomiCampi(5)
            With DatiStampa(NumCol, RigaCor)
                .Nome = "NOme"
                .Testo = NomiCampi(NumCol)
                .Font = FontStampaPiccolo
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PenStampa
                .PennaTesto = PenStampa
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = RapportoAltezzaRiga
                .Larghezza = ColoneLarg(NumCol)
                .LarghezzaF = ColoneLarg(NumCol)
                .AllineamentoF = StringAlignment.Center
                .PosiX = PosiXColonne(NumCol)
                .PosiY = PuntoYIniIntest
            End With
            RigaCor = RigaCor + 1
        Next 'Next Colonna

        ' With RapportoAltezzaRiga = 2, the first record starts two line heights below the header.
        ' For example, with AltezzaRiga 14 the record Y is the header Y plus 28.
        PuntoYIniIntest = PuntoYIniIntest + (AltezzaRiga * RapportoAltezzaRiga)
        ' The first record goes to row index 11, so the second bound of DatiStampa must reach 10
        ' plus the record count.
        RigaCor = RigaCor + 1
        Try
            ' The variable is declared outside the loops, but every Case assigns it right after
            ' its text. The alignment used in the With block therefore always belongs to the
            ' current column.
            Dim AllineamentoRiga As StringAlignment = StringAlignment.Center
            For Each Row As DataRow In DatiPreRuolo.Rows
                For NumCol = 1 To 9
                    Try


                        Select Case NumCol
                            Case 1
                                ' As in the ten-column tables, ToString lets a DBNull name become
                                ' empty text. The CType cases below throw on DBNull and leave that
                                ' cell unset.
                                DatiStampa(1, RigaCor).Testo = Row("NomeMansione").ToString
                                ' Free-text columns, here and in case 6, are left-aligned; dates
                                ' and numbers are centred.
                                AllineamentoRiga = StringAlignment.Near
                            Case 2
                                DatiStampa(2, RigaCor).Testo = Row("DataInizio").ToString
                                AllineamentoRiga = StringAlignment.Center
                            Case 3
                                DatiStampa(3, RigaCor).Testo = CType(Row("DataFine"), String)
                                AllineamentoRiga = StringAlignment.Center
                            Case 4
                                DatiStampa(4, RigaCor).Testo = CType(Row("OrarioSvolto"), String)
                                AllineamentoRiga = StringAlignment.Center
                            Case 5
                                DatiStampa(5, RigaCor).Testo = CType(Row("Oremansione"), String)
                                AllineamentoRiga = StringAlignment.Center
                            Case 6
                                DatiStampa(6, RigaCor).Testo = CType(Row("Tipopreruolo"), String)
                                AllineamentoRiga = StringAlignment.Near
                            Case 7
                                DatiStampa(7, RigaCor).Testo = CType(Row("Anni"), String)
                                AllineamentoRiga = StringAlignment.Center
                            Case 8
                                DatiStampa(8, RigaCor).Testo = CType(Row("Mesi"), String)
                                AllineamentoRiga = StringAlignment.Center
                            Case 9
                                DatiStampa(9, RigaCor).Testo = CType(Row("Giorni"), String)
                                AllineamentoRiga = StringAlignment.Center
                        End Select
                        With DatiStampa(NumCol, RigaCor)
                            .Nome = NomiCampi(NumCol)
                            .Font = FontStampaPiccolo
                            .Coloretesto = Brushes.Black
                            .PennaRettangolo = PenStampa
                            .PennaTesto = PenStampa
                            .ColoreRettangolo = Brushes.Black
                            .ColoraRettangolo = False
                            .DisegnaRettangolo = True
                            .RapportoAltezzaRiga = 1
                            .Larghezza = ColoneLarg(NumCol)
                            .LarghezzaF = ColoneLarg(NumCol)
                            ' The per-column choice made in the Select Case is applied here. It
                            ' replaces the fixed Far alignment used by the other two tables.
                            .AllineamentoF = AllineamentoRiga
                            .PosiX = PosiXColonne(NumCol)
                            .PosiY = PuntoYIniIntest
                        End With
                    Catch ex As Exception
                    End Try
                Next 'Next Colonna
                ' Each record advances one row index and one line height, starting at row 11
                ' because this table has nine header columns.
                RigaCor = RigaCor + 1
                PuntoYIniIntest = PuntoYIniIntest + AltezzaRiga
            Next

        Catch ex As Exception
            ' Only errors outside the per-cell Try reach this Catch. Rows filled earlier are kept,
            ' and the caller receives False.
            MostraErrore(ex, "", "")
            Return False
        End Try

        Return True
    End Function


    ''' <summary>
    ''' Fills the same ten-column layout as StampaCorpoDatiRuolo and reads the same record fields
    ''' into the same columns. It differs only in the header labels at positions 6 to 9.
    ''' </summary>
    Friend Function StampaCorpoDatiPrevisioni(ByRef DatiStampa(,) As TipoDatiStampa, ByVal DatiRuolo As DataTable, ByRef IndiceCor As Integer, ByVal e As Drawing.Printing.PrintPageEventArgs) As Boolean
        ' ----------------------------------------
        ' Stampa Corpo con griglia
        ' ----------------------------------------
        Dim FontStampaPiccolo As Font = New Font("Arial", 9, FontStyle.Regular)
        Dim FontStampaCorsivo As Font = New Font("Arial", 9, FontStyle.Italic)
        Dim PenStampa As Pen = New Pen(Color.Black, 0.05)
        Dim AltezzaRiga As Integer = FontStampaPiccolo.Height
        Dim AltezzaBase As Integer = FoglioStampa.BaseAreaStampa()
        Dim PuntoIniCor As New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        Dim PosiXFinCor As Integer = FoglioStampa.PosiXFIn
        Dim PosiYFinCor As Integer = FoglioStampa.PosiYFin
        Dim PosiXCor As Integer = PuntoIniCor.X
        Dim PosXCorF As Single = PosiXCor
        Dim PosiXMot As Integer = PosXCorF + TrasformainCentPollici(15)
        Dim PosiXData As Integer = PosXCorF + TrasformainCentPollici(105)
        Dim PosiXMans As Integer = PosXCorF + TrasformainCentPollici(135)
        Dim PosiXImpTComp As Integer = PosXCorF + TrasformainCentPollici(145)
        Dim PosiXImpTProv As Integer = PosXCorF + TrasformainCentPollici(155)
        Dim NumCol As Integer
        Dim PuntoYIniIntest As Integer
        Dim RigaCor As Integer
        Dim NomiCampi(10) As String
        Dim VettIntestGriglia(10) As TipoDatiStampa
        Dim PosiXColonne(10), ColoneLarg(10) As Integer

        ' Prepara vettore intestazione dati ruolo stampa
        NomiCampi(1) = "Mot."
        NomiCampi(2) = "Data"
        NomiCampi(3) = "Mansione"
        NomiCampi(4) = "Posiz Retrib."
        NomiCampi(5) = "Scatto"
        NomiCampi(6) = "Ore Fatte"
        NomiCampi(7) = "Ore Mansione"
        NomiCampi(8) = "Posiz Retrib."
        NomiCampi(9) = "Posiz Retrib."
        NomiCampi(10) = "Imp. ad Pers."

        ' Larghezza Colonne
        ColoneLarg(1) = TrasformainCentPollici(10)
        ColoneLarg(2) = TrasformainCentPollici(20)
        ColoneLarg(3) = TrasformainCentPollici(50)
        ColoneLarg(4) = TrasformainCentPollici(10)
        ColoneLarg(5) = TrasformainCentPollici(15)
        ColoneLarg(6) = TrasformainCentPollici(10)
        ColoneLarg(7) = TrasformainCentPollici(10)
        ColoneLarg(8) = TrasformainCentPollici(10)
        ColoneLarg(9) = TrasformainCentPollici(10)
        ColoneLarg(10) = TrasformainCentPollici(20)

        ' Pos X Colonne
        PosiXColonne(1) = TrasformainCentPollici(20)
        For NumCol = 2 To 10
            PosiXColonne(NumCol) = PosiXColonne(NumCol - 1) + ColoneLarg(NumCol - 1)
        Next

        ' -----------------------------------------------
        ' Intestazione colonne griglia
        ' -----------------------------------------------
        RigaCor = 1
        ' The header sits 60 units below the origin, and header cell n is stored at grid position
        ' (n, n).
        PuntoYIniIntest = PuntoIniCor.Y + TrasformainCentPollici(60)
        For NumCol = 1 To 10
            DatiStampa(NumCol, RigaCor).Testo = NomiCampi(5)
            With DatiStampa(NumCol, RigaCor)
                .Nome = "NOme"
                .Testo = NomiCampi(NumCol)
                .Font = FontStampaPiccolo
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PenStampa
                .PennaTesto = PenStampa
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 1
                .Larghezza = ColoneLarg(NumCol)
                .LarghezzaF = ColoneLarg(NumCol)
                .AllineamentoF = StringAlignment.Center
                .PosiX = PosiXColonne(NumCol)
                .PosiY = PuntoYIniIntest
            End With
            RigaCor = RigaCor + 1
        Next 'Next Colonna

        ' The gap under the header is 1.5 line heights, rounded to an Integer the same way as in
        ' StampaCorpoDatiRuolo.
        PuntoYIniIntest = PuntoYIniIntest + (AltezzaRiga * 1.5)
        ' RigaCor goes from 11 to 12, so DatiStampa needs a second bound of at least 11 plus the
        ' record count.
        RigaCor = RigaCor + 1
        Try
            For Each Row As DataRow In DatiRuolo.Rows
                For NumCol = 1 To 10
                    ' A failure in one cell is ignored, and the remaining columns of the same
                    ' record are still filled.
                    Try


                        Select Case NumCol
                            Case 1
                                ' Only this case and the next use ToString, which tolerates
                                ' DBNull. The remaining columns fail on DBNull and stay unset.
                                DatiStampa(1, RigaCor).Testo = Row("CodiceMotivazione").ToString
                            Case 2
                                DatiStampa(2, RigaCor).Testo = Row("DataInizio").ToString
                            Case 3
                                DatiStampa(3, RigaCor).Testo = CType(Row("NomeMansione"), String)
                            Case 4
                                DatiStampa(4, RigaCor).Testo = CType(Row("AnnoClasseStipendio"), String)
                            Case 5
                                DatiStampa(5, RigaCor).Testo = CType(Row("NomeClasseStipendio"), String)
                            Case 6
                                DatiStampa(6, RigaCor).Testo = CType(Row("PosizioneStipendio"), String)
                            Case 7
                                DatiStampa(7, RigaCor).Testo = CType(Row("OrarioSvolto"), String)
                            Case 8
                                DatiStampa(8, RigaCor).Testo = CType(Row("OreAggiuntive"), String)
                            Case 9
                                DatiStampa(9, RigaCor).Testo = CType(Row("OreMansione"), String)
                            Case 10
                                DatiStampa(10, RigaCor).Testo = CType(Row("ImportoAdpersonam"), String)
                        End Select
                        With DatiStampa(NumCol, RigaCor)
                            .Nome = NomiCampi(NumCol)
                            .Font = FontStampaPiccolo
                            .Coloretesto = Brushes.Black
                            .PennaRettangolo = PenStampa
                            .PennaTesto = PenStampa
                            .ColoreRettangolo = Brushes.Black
                            .ColoraRettangolo = False
                            .DisegnaRettangolo = True
                            .RapportoAltezzaRiga = 1
                            .Larghezza = ColoneLarg(NumCol)
                            .LarghezzaF = ColoneLarg(NumCol)
                            ' Record cells are right-aligned, matching StampaCorpoDatiRuolo.
                            .AllineamentoF = StringAlignment.Far
                            .PosiX = PosiXColonne(NumCol)
                            .PosiY = PuntoYIniIntest
                        End With
                    Catch ex As Exception
                    End Try
                Next 'Next Colonna
                ' Each record moves down one grid row and one AltezzaRiga.
                RigaCor = RigaCor + 1
                PuntoYIniIntest = PuntoYIniIntest + AltezzaRiga
            Next

        Catch ex As Exception
            ' The error is shown with empty extra strings, and False tells the caller the grid may
            ' be only partly filled.
            MostraErrore(ex, "", "")
            Return False
        End Try

        Return True
    End Function
End Module
