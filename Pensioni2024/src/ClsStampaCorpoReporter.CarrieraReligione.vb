' Lays out three printed tables by filling a two-dimensional DatiStampa array of cells. It does
' not draw: each method sets every cell's text, font, pens, width, alignment and X/Y position, and
' whatever later reads DatiStampa does the drawing. Each method first sums fixed column widths,
' places columns side by side from a left origin, and writes a header row of titles. It then
' writes one row of cells per DataTable or DataGridView row, moving Y down by a fixed step for
' each row. Page geometry comes from the shared VbStampaFunzioni.FoglioStampa, and errors go to
' VBGenerali.MostraErrore. The first two methods index DatiStampa as (column, row), while the
' third indexes it as (row, column).
Partial Public Class ClsStampaCorpoReporter

    Private Function StampaCorpoCarrieraRuoloReligione_StampaPagina(ByRef DatiStampa(,) As VbStampaFunzioni.TipoDatiStampa,
                                                                    ByVal DatiCarriera As DataTable,
                                                                    ByRef IndiceCor As Integer, ByRef YIN As Integer, ByVal YFIN As Integer,
                                                                    ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Boolean

        ' Every cell of this table receives these same font and pen instances.
        Dim Font9 As New Font("Arial", 9, FontStyle.Regular)
        Dim Font9Ital As New Font("Arial", 9, FontStyle.Italic)
        Dim PennaCor As New Pen(Color.Black, 0.05)
        ' The step between body rows follows the height of the 9-point font.
        Dim IncY As Integer = Font9.Height

        Dim BaseStampa As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
        Dim OriginePag As New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)
        Dim AscissaFin As Integer = VbStampaFunzioni.FoglioStampa.PosiXFIn
        Dim OrdinataFin As Integer = VbStampaFunzioni.FoglioStampa.PosiYFin
        Dim OrigineX As Integer = OriginePag.X

        ' The arrays below are declared with upper bound NumCol, so they take indexes 0 to 10, and
        ' the code fills indexes 1 to 10.
        Dim NumCol As Integer = 10

        Dim IntestTesto(NumCol) As String
        Dim TitoliTesto(NumCol) As String
        Dim DatiTesto(NumCol) As VbStampaFunzioni.TipoDatiStampa
        Dim LarghezzaCol(NumCol) As Integer
        Dim OrigX(NumCol) As Integer

        ' These titles fill the header row, and each one is also copied into the Nome of the body
        ' cells in its column.
        TitoliTesto(1) = "Mot."
        TitoliTesto(2) = "Data"
        TitoliTesto(3) = "Motivazione"
        TitoliTesto(4) = "Classe Retrib."
        TitoliTesto(5) = "Scatto Stip."
        TitoliTesto(6) = "Mansione"
        TitoliTesto(7) = "Anni Giur."
        TitoliTesto(8) = "Mesi Giur."
        TitoliTesto(9) = "Anni Econ."
        TitoliTesto(10) = "Mesi Econ."

        '-------    CARRIERE RUOLO RELIGIONE     -------

        LarghezzaCol(1) = VBGenerali.TrasformainCentPollici(9)
        LarghezzaCol(2) = VBGenerali.TrasformainCentPollici(20)
        LarghezzaCol(3) = VBGenerali.TrasformainCentPollici(48)
        LarghezzaCol(4) = VBGenerali.TrasformainCentPollici(12)
        LarghezzaCol(5) = VBGenerali.TrasformainCentPollici(12)
        LarghezzaCol(6) = VBGenerali.TrasformainCentPollici(42)
        LarghezzaCol(7) = VBGenerali.TrasformainCentPollici(10)
        LarghezzaCol(8) = VBGenerali.TrasformainCentPollici(10)
        LarghezzaCol(9) = VBGenerali.TrasformainCentPollici(10)
        LarghezzaCol(10) = VBGenerali.TrasformainCentPollici(10)

        ' The total of all column widths is used to centre the whole table on the printable base
        ' width.
        Dim SommDistan As Integer = 0
        Dim Ik As Integer
        For Ik = 1 To NumCol
            SommDistan += LarghezzaCol(Ik)
        Next

        ' Centring example: with BaseStampa 801 and SommDistan 600, the value is 100.5, and CInt
        ' rounds it to 100 because it rounds halves to the even number.
        OrigX(1) = CInt((BaseStampa - SommDistan) / 2)

        ' If the columns are wider than BaseStampa, the centred start would fall left of the page
        ' origin, so it is held at OrigineX.
        If OrigX(1) < OrigineX Then OrigX(1) = OrigineX

        ' Each column starts where the previous one ends, so OrigX(2) = OrigX(1) +
        ' LarghezzaCol(1), and so on up to column 10.
        For Ik = 2 To 10
            OrigX(Ik) = OrigX(Ik - 1) + LarghezzaCol(Ik - 1)
        Next

        Dim IndiceRigaStampa As Integer = 1
        ' The header row sits at a fixed offset below the top of the page and does not depend on
        ' YIN.
        Dim PosiYrigaStampa As Integer = OriginePag.Y + VBGenerali.TrasformainCentPollici(60)

        For Ik = 1 To NumCol

            ' Row 1 of DatiStampa is the header. The array must hold at least NumCol columns and
            ' one row per data row plus one.
            With DatiStampa(Ik, IndiceRigaStampa)
                .Nome = "NOme"
                .Testo = TitoliTesto(Ik)
                .Font = Font9
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                ' Header cells use a height ratio of 2.1, while body cells below use 1.
                .RapportoAltezzaRiga = 2.1
                .Larghezza = LarghezzaCol(Ik)
                .LarghezzaF = LarghezzaCol(Ik)
                .AllineamentoF = StringAlignment.Center
                .PosiX = OrigX(Ik)
                .PosiY = PosiYrigaStampa
            End With

        Next

        ' The Y step past the header is 2.2 row steps, a little more than the 2.1 ratio. Example:
        ' with IncY 15, CInt(15 × 2.2) adds 33.
        PosiYrigaStampa = CInt(PosiYrigaStampa + IncY * 2.2)
        IndiceRigaStampa = IndiceRigaStampa + 1

        Try
            ' No check against YFIN is made here, so every row in the table is laid out and Y
            ' keeps growing.
            For Each DatiRiga As DataRow In DatiCarriera.Rows
                Try
                    For IndiceColonna As Integer = 1 To NumCol

                        ' Alignment is reset to Center for each column, and only columns 3 and 6
                        ' change it to Near.
                        Dim Allineamento1 As StringAlignment = StringAlignment.Center

                        Try
                            Select Case IndiceColonna
                                Case 1
                                    ' Columns 1 and 2 use ToString, so a DBNull gives an empty
                                    ' string. The other columns rely on implicit conversion, so a
                                    ' DBNull there raises an error that the cell handler catches.
                                    DatiStampa(1, IndiceRigaStampa).Testo = DatiRiga("CodiceMotivazione").ToString
                                Case 2
                                    DatiStampa(2, IndiceRigaStampa).Testo = DatiRiga("DataCorrente").ToString
                                Case 3
                                    DatiStampa(3, IndiceRigaStampa).Testo = DatiRiga("C_Motivazione")
                                    Allineamento1 = StringAlignment.Near
                                Case 4
                                    DatiStampa(4, IndiceRigaStampa).Testo = DatiRiga("NomeClasseStip")
                                Case 5
                                    DatiStampa(5, IndiceRigaStampa).Testo = DatiRiga("ScattoStip")
                                Case 6
                                    DatiStampa(6, IndiceRigaStampa).Testo = DatiRiga("C_MansioneStipendio")
                                    Allineamento1 = StringAlignment.Near
                                Case 7
                                    DatiStampa(7, IndiceRigaStampa).Testo = DatiRiga("AnniGiuridici")
                                Case 8
                                    DatiStampa(8, IndiceRigaStampa).Testo = DatiRiga("MesiGiuridici")
                                Case 9
                                    DatiStampa(9, IndiceRigaStampa).Testo = DatiRiga("AnniEconomici")
                                Case 10
                                    DatiStampa(10, IndiceRigaStampa).Testo = DatiRiga("MesiEconomici")

                            End Select

                            ' If the Select above threw, this styling block is skipped for that
                            ' cell only.
                            With DatiStampa(IndiceColonna, IndiceRigaStampa)
                                .Nome = TitoliTesto(IndiceColonna)
                                .Font = Font9
                                .Coloretesto = Brushes.Black
                                .PennaRettangolo = PennaCor
                                .PennaTesto = PennaCor
                                .ColoreRettangolo = Brushes.Black
                                .ColoraRettangolo = False
                                .DisegnaRettangolo = True
                                .RapportoAltezzaRiga = 1
                                .Larghezza = LarghezzaCol(IndiceColonna)
                                .LarghezzaF = LarghezzaCol(IndiceColonna)
                                .AllineamentoF = Allineamento1
                                .PosiX = OrigX(IndiceColonna)
                                .PosiY = PosiYrigaStampa
                            End With

                        Catch ex As Exception
                            ' A failing cell is reported with its column and row, and the loop
                            ' goes on with the next column.
                            VBGenerali.MostraErrore(ex, "Colonne" & IndiceColonna & " Riga " & IndiceRigaStampa, "")
                        End Try

                    Next
                    ' The row index and Y advance even when some cells failed, so later rows stay
                    ' in line.
                    IndiceRigaStampa += 1
                    PosiYrigaStampa = PosiYrigaStampa + IncY
                Catch ex As Exception
                    VBGenerali.MostraErrore(ex, "Righe", "")
                End Try
            Next

        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Esterno", "")
            ' Only errors that escape the per-row handler reach here, and they make the method
            ' return False.
            Return False
        End Try

        Return True

    End Function

    Private Function StampaCorpoDatiUtiliPreruolo_StampaPagina(ByRef DatiStampa(,) As VbStampaFunzioni.TipoDatiStampa,
                                                                    ByVal DatiPreRuolo As DataTable,
                                                                    ByRef IndiceCor As Integer, ByRef YIN As Integer, ByVal YFIN As Integer,
                                                                    ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Boolean

        ' The row step comes from the class-level Altezza8, in line with the Font8 used for these
        ' cells.
        Dim IncY As Integer = Altezza8
        Dim BaseStampa As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
        Dim OriginePag As New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)
        Dim AscissaFin As Integer = VbStampaFunzioni.FoglioStampa.PosiXFIn
        Dim OrdinataFin As Integer = VbStampaFunzioni.FoglioStampa.PosiYFin
        Dim OrigineX As Integer = OriginePag.X

        Dim AscissaCol1 As Integer = OrigineX + VBGenerali.TrasformainCentPollici(15)
        Dim AscissaCol2 As Integer = OrigineX + VBGenerali.TrasformainCentPollici(105)
        Dim AscissaCol3 As Integer = OrigineX + VBGenerali.TrasformainCentPollici(135)
        Dim AscissaCol4 As Integer = OrigineX + VBGenerali.TrasformainCentPollici(145)
        Dim AscissaCol5 As Integer = OrigineX + VBGenerali.TrasformainCentPollici(155)

        '------------------      PRE RUOLO        ----------------------
        Dim NumCol As Integer = 6


        Dim IntestTesto(NumCol) As String
        Dim TitoliTesto(NumCol) As String
        Dim DatiTesto(NumCol) As VbStampaFunzioni.TipoDatiStampa
        Dim LarghezzaCol(NumCol) As Integer
        Dim OrigX(NumCol) As Integer

        '       LARGHEZZA SULLA CARTA

        TitoliTesto(1) = "Anno Scolastico"
        TitoliTesto(2) = "Mansione"
        TitoliTesto(3) = "Giorni"
        TitoliTesto(4) = "Pos Tit"
        TitoliTesto(5) = "Rg. Str"
        TitoliTesto(6) = "Valido Carr."

        ' IntestTesto holds the DataTable column names read for printed columns 1 to 6, in the
        ' same order as the titles.
        IntestTesto(1) = "C_AnnoScolastico"
        IntestTesto(2) = "C_Mansione"
        IntestTesto(3) = "Giorni"
        IntestTesto(4) = "PossessoTitolo"
        IntestTesto(5) = "ValidoCarriera"
        IntestTesto(6) = "C_ValidoCarriera"

        ' These widths, passed through TrasformainCentPollici, add up to SommDistan, which is used
        ' for centring.
        LarghezzaCol(1) = VBGenerali.TrasformainCentPollici(25)
        LarghezzaCol(2) = VBGenerali.TrasformainCentPollici(45)
        LarghezzaCol(3) = VBGenerali.TrasformainCentPollici(15)
        LarghezzaCol(4) = VBGenerali.TrasformainCentPollici(15)
        LarghezzaCol(5) = VBGenerali.TrasformainCentPollici(15)
        LarghezzaCol(6) = VBGenerali.TrasformainCentPollici(15)

        Dim SommDistan As Integer = 0
        Dim Ik As Integer
        For Ik = 1 To NumCol
            SommDistan += LarghezzaCol(Ik)
        Next

        ' The table is centred in the same way as the career table.
        OrigX(1) = CInt((BaseStampa - SommDistan) / 2)

        ' Here the start is held at 0, not at the page origin X.
        If OrigX(1) < 0 Then OrigX(1) = 0

        For Ik = 2 To NumCol
            OrigX(Ik) = OrigX(Ik - 1) + LarghezzaCol(Ik - 1)
        Next
        Dim IndiceRigaStampa As Integer = 1
        ' Unlike the career table, this table starts one row step below the Y passed in by the
        ' caller.
        Dim PosiYrigaStampa As Integer = YIN + IncY

        Dim Allineamento1 As StringAlignment = StringAlignment.Center

        ' Fattore sets both the header height ratio and the Y step past the header, so the two
        ' always match.
        Dim Fattore As Integer = 2
        For Ik = 1 To NumCol

            With DatiStampa(Ik, IndiceRigaStampa)
                .Nome = "Nome"
                .Testo = TitoliTesto(Ik)
                .Font = Font8
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = Fattore
                .Larghezza = LarghezzaCol(Ik)
                .LarghezzaF = LarghezzaCol(Ik)
                .AllineamentoF = StringAlignment.Center
                .PosiX = OrigX(Ik)
                .PosiY = PosiYrigaStampa
            End With

        Next

        PosiYrigaStampa = CInt(PosiYrigaStampa + IncY * Fattore)
        IndiceRigaStampa = IndiceRigaStampa + 1
        ' IndiceCor is reset and then counts the data rows handled in this call. The caller
        ' receives the count through ByRef.
        IndiceCor = 0

        Try
            Dim AppCarrieraRuolo As DataTable = DatiPreRuolo
            For Each DatiRiga As DataRow In AppCarrieraRuolo.Rows
                ' The counter goes up before the row is laid out, so the row that triggers the
                ' page-end exit is also counted. Example: if Y passes YFIN after the third row,
                ' IndiceCor is 3 and three rows are laid out.
                IndiceCor = IndiceCor + 1
                For IndiceColonna As Integer = 1 To NumCol

                    Try
                        Select Case IndiceColonna
                            Case 1, 3
                                ' Columns 1 and 3 are centred, and column 2 below is aligned Near.
                                ' All three take their text through implicit conversion of the
                                ' field value.
                                DatiStampa(IndiceColonna, IndiceRigaStampa).Testo = DatiRiga(IntestTesto(IndiceColonna))
                                Allineamento1 = StringAlignment.Center
                            Case 2
                                DatiStampa(2, IndiceRigaStampa).Testo = DatiRiga(IntestTesto(2))
                                Allineamento1 = StringAlignment.Near
                            Case 4, 5, 6
                                ' The field is converted to Boolean. A DBNull or a value that
                                ' cannot be converted throws here, before the With block, so that
                                ' cell is left as it was and the error is reported at the handler
                                ' below.
                                Dim appTesto As Boolean = DatiRiga(IntestTesto(IndiceColonna))
                                If appTesto Then
                                    ' True prints "SI" and False prints "N".
                                    DatiStampa(IndiceColonna, IndiceRigaStampa).Testo = "SI"
                                Else
                                    DatiStampa(IndiceColonna, IndiceRigaStampa).Testo = "N"
                                End If

                                Allineamento1 = StringAlignment.Center
                        End Select
                        With DatiStampa(IndiceColonna, IndiceRigaStampa)
                            .Nome = TitoliTesto(IndiceColonna)
                            .Font = Font8
                            .Coloretesto = Brushes.Black
                            .PennaRettangolo = PennaCor
                            .PennaTesto = PennaCor
                            .ColoreRettangolo = Brushes.Black
                            .ColoraRettangolo = False
                            .DisegnaRettangolo = True
                            .RapportoAltezzaRiga = 1
                            .Larghezza = LarghezzaCol(IndiceColonna)
                            .LarghezzaF = LarghezzaCol(IndiceColonna)
                            .AllineamentoF = Allineamento1
                            .PosiX = OrigX(IndiceColonna)
                            .PosiY = PosiYrigaStampa
                        End With
                    Catch ex As Exception
                        VBGenerali.MostraErrore(ex, "Colonne" & IndiceColonna & " Riga " & IndiceRigaStampa, "")
                    End Try

                Next
                ' The row index and Y advance after each data row, whether or not any of its cells
                ' failed.
                IndiceRigaStampa += 1
                PosiYrigaStampa = PosiYrigaStampa + IncY
                ' Layout stops once the next row's Y passes YFIN, and any rows after that are not
                ' laid out in this call.
                If PosiYrigaStampa > YFIN Then Exit For
            Next

        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "", "")
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' In this method DatiStampa is indexed as (row, column), the reverse of the two methods above.
    ''' </summary>
    Friend Overridable Function StampaCorpoStipendioMedio_StampaPagina(ByRef DatiStampa(,) As ClsTipoDatiStampa,
                                                                    ByVal DatiGriglia As DataGridView,
                                                                    ByRef IndiceCor As Integer,
                                                                    ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Boolean

        Dim BaseStampa As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
        Dim OriginePag As New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)
        Dim AscissaFin As Integer = VbStampaFunzioni.FoglioStampa.PosiXFIn
        Dim OrdinataFin As Integer = VbStampaFunzioni.FoglioStampa.PosiYFin
        Dim OrigineX As Integer = OriginePag.X

        ' DatiColonne has upper bound NumColonne, one more slot than the grid has columns.
        Dim NumColonne As Integer = DatiGriglia.Columns.Count
        Dim ContKeyCol As Integer = 0
        Dim DatiColonne(NumColonne) As VbStampaFunzioni.TipoDatiStampa
        ' DatiColonne is filled from the grid by VbStampaFunzioni.DatiColonneGriglia. The code
        ' below reads each entry's IndiceColonna, Nome and Testo.
        VbStampaFunzioni.DatiColonneGriglia(DatiColonne, DatiGriglia, 0, ContKeyCol, False)

        ' Widths are set by printed column number: 1 gives 18, 2 to 5 give 7, 6 gives 20, 22 gives
        ' 45, and any other gives 18, all passed through TrasformainCentPollici. The entry written
        ' is the one at IndiceColonna, not the one at IndiceCol.
        For IndiceCol = 0 To DatiColonne.Count - 1

            Dim NumeroColonnaStampa As Integer = DatiColonne(IndiceCol).IndiceColonna
            Select Case NumeroColonnaStampa

                Case 1
                    DatiColonne(NumeroColonnaStampa).Larghezza = VBGenerali.TrasformainCentPollici(18)
                Case 2 To 5
                    DatiColonne(NumeroColonnaStampa).Larghezza = VBGenerali.TrasformainCentPollici(7)
                Case 6
                    DatiColonne(NumeroColonnaStampa).Larghezza = VBGenerali.TrasformainCentPollici(20)
                Case 22
                    DatiColonne(NumeroColonnaStampa).Larghezza = VBGenerali.TrasformainCentPollici(45)
                Case Else
                    DatiColonne(NumeroColonnaStampa).Larghezza = VBGenerali.TrasformainCentPollici(18)
            End Select

        Next

        ' LarghezzaColonne holds running X positions, not widths. Index 0 stays at 0.
        Dim LarghezzaColonne(NumColonne) As Integer
        Dim OrigineCol(NumColonne) As Integer
        Dim DatiIntestCorpo(NumColonne) As VbStampaFunzioni.TipoDatiStampa

        Dim XColonnaCorrente As Integer = OrigineX

        'Column1
        LarghezzaColonne(1) = VBGenerali.TrasformainCentPollici(10)
        ' Position example: X(1) = TrasformainCentPollici(10), and X(2) = X(1) + the width of
        ' column 1, which is TrasformainCentPollici(10) + TrasformainCentPollici(18).
        For I As Integer = 2 To NumColonne - 1
            LarghezzaColonne(I) = LarghezzaColonne(I - 1) + DatiColonne(I - 1).Larghezza
        Next

        Dim IndiceRigaStampa As Integer = 1
        Dim PosiYrigaStampa As Integer = OriginePag.Y + VBGenerali.TrasformainCentPollici(50)

        ' The header covers indexes 0 to NumColonne − 1, so the entry at index 0 is placed at X 0.
        For IndiceColonna = 0 To NumColonne - 1

            With DatiStampa(IndiceRigaStampa, IndiceColonna)
                .Nome = DatiColonne(IndiceColonna).Nome
                .Testo = DatiColonne(IndiceColonna).Testo
                .Font = Font8
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 2
                .Larghezza = DatiColonne(IndiceColonna).Larghezza
                .LarghezzaF = DatiColonne(IndiceColonna).Larghezza
                .AllineamentoF = System.Drawing.StringAlignment.Center
                .PosiX = LarghezzaColonne(IndiceColonna)
                .PosiY = PosiYrigaStampa
            End With
        Next

        ' The Y step past the header is 2.5 × Altezza9, while the header height ratio is 2.
        PosiYrigaStampa = CInt(PosiYrigaStampa + Altezza9 * 2.5)
        IndiceRigaStampa = IndiceRigaStampa + 1
        Try

            'Stampa Corpo CARRIERA STIP
            For Each rigagriglia As DataGridViewRow In DatiGriglia.Rows
                ' Body cells start at column 1, so grid column 0 appears only in the header.
                For IndiceColonna = 1 To NumColonne - 1

                    Dim Colonna As DataGridViewCell = rigagriglia.Cells(IndiceColonna)
                    ' Hidden cells get no text, but their column positions are still counted, so a
                    ' blank space remains where they would be.
                    If Colonna.Visible Then
                        ' Unlike the other two methods, an error in a single cell here is caught
                        ' silently and not reported.
                        Try
                            With DatiStampa(IndiceRigaStampa, IndiceColonna)
                                ' FormattedValue gives the grid's display text, and
                                ' Convert.ToString turns Nothing into an empty string.
                                .Testo = Convert.ToString(Colonna.FormattedValue)
                                .Nome = IndiceColonna.ToString
                                .Font = Font8
                                .Coloretesto = Brushes.Black
                                .PennaRettangolo = PennaCor
                                .PennaTesto = PennaCor
                                .ColoreRettangolo = Brushes.Black
                                .ColoraRettangolo = False
                                .DisegnaRettangolo = True
                                .RapportoAltezzaRiga = 1.2
                                .Larghezza = DatiColonne(IndiceColonna).Larghezza
                                .LarghezzaF = DatiColonne(IndiceColonna).Larghezza
                                ' Column 1 is centred, column 22 is aligned left (Near), and every
                                ' other column is aligned right (Far).
                                Select Case IndiceColonna
                                    Case 1
                                        .AllineamentoF = StringAlignment.Center
                                    Case 22
                                        .AllineamentoF = StringAlignment.Near
                                    Case Else
                                        .AllineamentoF = StringAlignment.Far
                                End Select
                                .PosiX = LarghezzaColonne(IndiceColonna)
                                .PosiY = PosiYrigaStampa

                            End With
                        Catch ex As Exception

                        End Try
                    End If
                Next
                ' The Y step of 1.2 × Altezza9 matches the 1.2 height ratio, so rows sit edge to
                ' edge. No YFIN check is made, so every grid row is laid out.
                IndiceRigaStampa += 1
                PosiYrigaStampa = CInt(PosiYrigaStampa + Altezza9 * 1.2)
            Next

        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "", "")
            Return False
        End Try

        Return True

    End Function

End Class
