' Prints the body of tabular reports on a print page: a row of column headers followed by data
' rows read from a DataGridView. Each method takes column descriptors from
' VbStampaFunzioni.DatiColonneGriglia and sets their widths with fixed tables or proportional
' scaling. It works out each column's left X as a running sum of the widths, then draws every cell
' as a bordered rectangle through StampaTestoCor or C_StampaTestoCor, moving down one row height
' at a time. Page geometry comes from VbStampaFunzioni.FoglioStampa, and three methods use the
' class's Font8, PennaCor and Altezza9. Only the first method prints a bounded slice of rows
' (RigaIniziale, RighePagina); the other three print every grid row in a single call.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Windows.Forms
Imports VB = Microsoft.VisualBasic


Partial Public Class ClsStampaCorpoReporter

    ''' <summary>
    ''' Prints the header row and then, starting at grid row RigaIniziale, as many data rows as fit
    ''' in RighePagina row heights. It returns True on every path, including after an error has been
    ''' shown with MostraErrore, so the result does not report success.
    ''' </summary>
    Friend Function StampaCorpoRiepilogoImportiStipendi_StampaPagina(ByRef DatiStampa As VbStampaFunzioni.TipoDatiStampa(,), ByVal DatiGriglia As DataGridView, ByVal RighePagina As Integer, ByVal RigaIniziale As Integer, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByRef IndiceCor As Integer) As Boolean
        Dim BaseAreastampa As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
        Dim PuntoStampa As New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)
        Dim XStampaFin As Integer = VbStampaFunzioni.FoglioStampa.PosiXFIn
        Dim YStampaFin As Integer = VbStampaFunzioni.FoglioStampa.PosiYFin
        Dim X As Integer = PuntoStampa.X
        Dim Y As Integer

        'variabili per le colonne
        Dim QuanteColonne As Integer = DatiGriglia.Columns.Count
        Dim QuanteColonneNoStampa As Integer = 0
        ' VB array bounds are inclusive, so this gives QuanteColonne+1 slots (0 to QuanteColonne);
        ' with a 25-column grid the last slot is 25, and the width loop below visits all of them.
        Dim ColonneGriglia(QuanteColonne) As VbStampaFunzioni.TipoDatiStampa
        ' Fills one descriptor per grid column (name, header text, width, visibility, alignment).
        ' The widths set here are replaced by the fixed table that follows.
        VbStampaFunzioni.DatiColonneGriglia(ColonneGriglia, DatiGriglia, 0, QuanteColonneNoStampa, False)

        'per uniformare la larghezza delle colonne
        For iColonne As Integer = 0 To ColonneGriglia.Count - 1
            ' The width goes to the slot whose index equals the descriptor's IndiceColonna, not
            ' necessarily to the slot being visited. For example, a descriptor in slot 0 with
            ' IndiceColonna 1 sets slot 1 to TrasformainCentPollici(18).
            Select Case ColonneGriglia(iColonne).IndiceColonna
                Case 1
                    ColonneGriglia(ColonneGriglia(iColonne).IndiceColonna).Larghezza = VBGenerali.TrasformainCentPollici(18)
                Case 2, 3, 4, 5, 24
                    ColonneGriglia(ColonneGriglia(iColonne).IndiceColonna).Larghezza = VBGenerali.TrasformainCentPollici(7)
                Case 6
                    ColonneGriglia(ColonneGriglia(iColonne).IndiceColonna).Larghezza = VBGenerali.TrasformainCentPollici(20)
                Case 22
                    ' Column 22 gets the widest value here, and the body loop is the only place
                    ' that aligns it Near.
                    ColonneGriglia(ColonneGriglia(iColonne).IndiceColonna).Larghezza = VBGenerali.TrasformainCentPollici(45)
                Case Else
                    ColonneGriglia(ColonneGriglia(iColonne).IndiceColonna).Larghezza = VBGenerali.TrasformainCentPollici(17)
            End Select
        Next

        Dim RettangoloColonne(QuanteColonne) As Integer
        Dim ColonneDaStampare(QuanteColonne) As Integer
        Dim ColonneCorpo(QuanteColonne) As VbStampaFunzioni.TipoDatiStampa

        Dim XColonne As Integer = X

        ' Slot 0 gets no position, so grid column 0 is never printed. Column 1 starts at the fixed
        ' value TrasformainCentPollici(10) rather than at PuntoStampa.X.
        RettangoloColonne(1) = VBGenerali.TrasformainCentPollici(10)

        ' Running sum of widths: column 2 starts at TrasformainCentPollici(10) plus column 1's
        ' width TrasformainCentPollici(18), and column 3 adds column 2's width on top of that.
        For Ind2 As Integer = 2 To QuanteColonne - 1
            RettangoloColonne(Ind2) = RettangoloColonne(Ind2 - 1) + ColonneGriglia(Ind2 - 1).Larghezza
        Next

        Y = RigaIniziale
        Dim ContaRighe As Integer = 0
        Dim YMargine As Integer
        Dim YMargineIniziale As Integer
        Dim YMargineFine As Integer

        ' The header row sits a fixed TrasformainCentPollici(50) below the page's top print
        ' position.
        YMargine = PuntoStampa.Y + VBGenerali.TrasformainCentPollici(50)

        ' Headers are drawn for every column from 1 upward without checking visibility. The body
        ' below checks each cell's Visible.
        For Ind As Integer = 1 To QuanteColonne - 1
            StampaTestoCor(New TipoDatiStampa With {.Nome = ColonneGriglia(Ind).Nome, .Testo = ColonneGriglia(Ind).Testo, .Font = Me.Font8, .Coloretesto = System.Drawing.Brushes.Black, .PennaRettangolo = Me.PennaCor, .PennaTesto = Me.PennaCor, .ColoreRettangolo = Brushes.Black, .ColoraRettangolo = False, .DisegnaRettangolo = True, .RapportoAltezzaRiga = 2, .Larghezza = ColonneGriglia(Ind).Larghezza, .LarghezzaF = ColonneGriglia(Ind).Larghezza, .AllineamentoF = StringAlignment.Center, .PosiX = RettangoloColonne(Ind), .PosiY = YMargine}, e)
        Next

        ' Leaves 2.5 Altezza9 of space for the header, whose RapportoAltezzaRiga is 2, before the
        ' first data row.
        YMargine = CInt(YMargine + (Me.Altezza9 * 2.5))

        YMargineIniziale = YMargine

        ' Vertical limit for this page. With RighePagina = 30 the body may use up to 36 Altezza9
        ' below the header, because each row advances 1.2 Altezza9.
        YMargineFine = CInt(YMargine + RighePagina * (Me.Altezza9) * 1.2)

        ContaRighe += 1

        ' The loop ends when the vertical limit is reached, when the row index passes RigaIniziale
        ' + RighePagina, or after the last grid row, whichever comes first.
        Do While YMargine < YMargineFine

            Try
                ' If RigaIniziale is beyond the last row, this indexer throws. The outer Catch
                ' then shows the error and leaves the loop.
                Dim cRIGA As DataGridViewRow = DatiGriglia.Rows(Y)

                For Indice As Integer = 1 To QuanteColonne - 1

                    Dim Cella As DataGridViewCell = cRIGA.Cells(Indice)

                    ' A hidden cell is skipped but its column keeps its X position, so the space
                    ' stays blank.
                    If Cella.Visible Then

                        ' A failure on a single cell is swallowed so that the remaining cells of
                        ' the row still print.
                        Try
                            Dim ValoreCella As TipoDatiStampa
                            ' Resets every field to its default. In VB, a Dim without an
                            ' initializer inside a loop keeps the previous iteration's value.
                            ValoreCella = Nothing
                            ValoreCella.Testo = Cella.FormattedValue.ToString
                            ValoreCella.Nome = Indice.ToString
                            ValoreCella.Font = Font8
                            ValoreCella.Coloretesto = Brushes.Black
                            ValoreCella.PennaRettangolo = Me.PennaCor
                            ValoreCella.PennaTesto = Me.PennaCor
                            ValoreCella.ColoreRettangolo = Brushes.Black
                            ValoreCella.ColoraRettangolo = False
                            ValoreCella.DisegnaRettangolo = True
                            ValoreCella.RapportoAltezzaRiga = 1.2
                            ValoreCella.Larghezza = ColonneGriglia(Indice).Larghezza
                            ValoreCella.LarghezzaF = ColonneGriglia(Indice).Larghezza
                            ' Column 1 is centred, column 22 is left-aligned, and every other
                            ' column is right-aligned.
                            Select Case Indice
                                Case 1
                                    ValoreCella.AllineamentoF = StringAlignment.Center
                                Case 22
                                    ValoreCella.AllineamentoF = StringAlignment.Near
                                Case Else
                                    ValoreCella.AllineamentoF = StringAlignment.Far
                            End Select
                            ValoreCella.PosiX = RettangoloColonne(Indice)
                            ValoreCella.PosiY = YMargine
                            StampaTestoCor(ValoreCella, e)
                        Catch ex As Exception
                        End Try

                    End If

                Next

                Y = Y + 1

                ' Trace: with 5 grid rows and RigaIniziale = 3, row 3 prints and Y becomes 4 (not
                ' past the last index 4). Row 4 then prints and Y becomes 5 > 4, so the method
                ' returns.
                If Y > RigaIniziale + RighePagina Or Y > DatiGriglia.RowCount - 1 Then
                    Return True
                End If

                ContaRighe = ContaRighe + 1
                YMargine = CInt(YMargine + (Me.Altezza9) * 1.2)

            Catch EX As Exception
                ' Row-level errors stop the page. Execution still reaches Return True below.
                VBGenerali.MostraErrore(EX)
                Exit Do
            End Try

        Loop

        Return True

    End Function

    ''' <summary>
    ''' Prints the header row and then every row of the grid in one pass, with no check against the
    ''' page height. It returns False only if an error escapes the row loop. IndiceCor is never
    ''' changed.
    ''' </summary>
    Friend Function StampaCorpoStipendioMedio_StampaPagina(ByVal DatiGriglia As DataGridView, ByRef IndiceCor As Integer, ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Boolean
        Dim BaseAreastampa As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
        Dim AltezzaAreastampa As Integer = VbStampaFunzioni.FoglioStampa.AltezzaAreaStampa
        Dim XStampaIn As Integer = VbStampaFunzioni.FoglioStampa.PosiXIn
        Dim XStampaFin As Integer = VbStampaFunzioni.FoglioStampa.PosiXFIn
        Dim YStampaIn As Integer = VbStampaFunzioni.FoglioStampa.MargineSuperiore
        Dim YStampaFin As Integer = VbStampaFunzioni.FoglioStampa.LimiteStampaInferiore
        Dim PuntoStampa As New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)

        Dim X As Integer = PuntoStampa.X
        Dim Y As Integer

        Dim QuanteColonne As Integer = DatiGriglia.Columns.Count
        Dim QuanteColonneNoStampa As Integer = 0
        Dim ColonneGriglia(QuanteColonne) As VbStampaFunzioni.TipoDatiStampa
        VbStampaFunzioni.DatiColonneGriglia(ColonneGriglia, DatiGriglia, 0, QuanteColonneNoStampa, False)

        'per uniformare la larghezza delle colonne
        For IndiceColonne As Integer = 0 To ColonneGriglia.Count - 1
            ' Fixed width table for this report. Columns 0 and 9 are narrowest at 12, columns 1, 3
            ' and 5 use 20, columns 2, 4, 6 and 7 use 15, and all others use 23. The values go
            ' through TrasformainCentPollici and are indexed by IndiceColonna, as in the method
            ' above.
            Select Case ColonneGriglia(IndiceColonne).IndiceColonna
                Case 0, 9
                    ColonneGriglia(ColonneGriglia(IndiceColonne).IndiceColonna).Larghezza = VBGenerali.TrasformainCentPollici(12)
                Case 1, 3, 5
                    ColonneGriglia(ColonneGriglia(IndiceColonne).IndiceColonna).Larghezza = VBGenerali.TrasformainCentPollici(20)
                Case 2, 4, 6, 7
                    ColonneGriglia(ColonneGriglia(IndiceColonne).IndiceColonna).Larghezza = VBGenerali.TrasformainCentPollici(15)
                Case Else
                    ColonneGriglia(ColonneGriglia(IndiceColonne).IndiceColonna).Larghezza = VBGenerali.TrasformainCentPollici(23)
            End Select
        Next

        Dim RettangoloColonne(QuanteColonne) As Integer

        ' Unlike the method above, column 0 is printed, and it starts at the page's left print
        ' position.
        RettangoloColonne(0) = X

        ' The running sum adds every column's width, hidden ones included. Visible columns
        ' therefore keep the same X positions whatever is hidden.
        For Ind2 As Integer = 1 To QuanteColonne - 1
            RettangoloColonne(Ind2) = RettangoloColonne(Ind2 - 1) + ColonneGriglia(Ind2 - 1).Larghezza
        Next

        Y = 1
        Dim ContaRighe As Integer = 0
        Dim YMargine As Integer
        Dim YMargineFine As Integer

        ' The header row sits TrasformainCentPollici(50) below the top print position, the same as
        ' in the first method.
        YMargine = PuntoStampa.Y + VBGenerali.TrasformainCentPollici(50)

        For Indice As Integer = 0 To QuanteColonne - 1

            Try

                ' Only columns that DatiColonneGriglia marked Visibile get a header cell.
                If ColonneGriglia(Indice).Visibile = True Then

                    Dim Titolo As String = ColonneGriglia(Indice).Testo
                    ' A new ClsTipoDatiStampa instance is created for each header cell, so no
                    ' fields carry over between columns.
                    Dim Intestazione As New ClsTipoDatiStampa

                    With Intestazione
                        .Nome = ColonneGriglia(Indice).Nome
                        .Testo = Titolo
                        .Font = Font8
                        .Coloretesto = Brushes.Black
                        .PennaRettangolo = PennaCor
                        .PennaTesto = PennaCor
                        .ColoreRettangolo = Brushes.Black
                        .ColoraRettangolo = False
                        .DisegnaRettangolo = True
                        .RapportoAltezzaRiga = 3
                        .Larghezza = ColonneGriglia(Indice).Larghezza
                        .LarghezzaF = ColonneGriglia(Indice).Larghezza
                        .AllineamentoOrizzontale = "Centro"
                        .AllineamentoF = StringAlignment.Center
                        .PosiX = RettangoloColonne(Indice)
                        .PosiY = YMargine
                    End With

                    ' Headers are drawn with C_StampaTestoCor and the ClsTipoDatiStampa class. The
                    ' first method uses StampaTestoCor and the structure.
                    C_StampaTestoCor(Intestazione, e)

                End If

            Catch ex As Exception
                ' A failure on one header cell is shown with its stack trace, and the loop
                ' continues with the next column.
                MostraErrore(ex, ex.StackTrace.ToString)
            End Try

        Next

        ' Advances by three Altezza9, the same factor as the header's RapportoAltezzaRiga of 3.
        YMargine = CInt(YMargine + Me.Altezza9 * 3)

        Y = Y + 1

        'ho cambiato indice e l'ho fatto partire da zero
        'marzo 2014

        Try

            ' Walks every row the grid holds, so a long grid keeps moving YMargine down with no
            ' page break.
            For Each cRIGA As DataGridViewRow In DatiGriglia.Rows

                For Indice As Integer = 0 To QuanteColonne - 1
                    Dim cella As DataGridViewCell = cRIGA.Cells(Indice)
                    If cella.Visible = True Then
                        Try
                            Dim Cellavalore As New ClsTipoDatiStampa
                            With Cellavalore
                                .Nome = Indice.ToString
                                .Testo = cella.FormattedValue.ToString
                                .Font = Font8
                                .Coloretesto = Brushes.Black
                                .PennaRettangolo = Me.PennaCor
                                .PennaTesto = Me.PennaCor
                                .ColoreRettangolo = Brushes.Black
                                .ColoraRettangolo = False
                                .DisegnaRettangolo = True
                                .RapportoAltezzaRiga = 2.5
                                .Larghezza = ColonneGriglia(Indice).Larghezza
                                .LarghezzaF = ColonneGriglia(Indice).Larghezza
                                ' Alignment is taken from the column descriptor instead of a
                                ' per-index table.
                                .AllineamentoF = ColonneGriglia(Indice).AllineamentoF
                                .PosiX = RettangoloColonne(Indice)
                                .PosiY = YMargine
                            End With
                            C_StampaTestoCor(Cellavalore, e)
                        Catch ex As Exception
                            MostraErrore(ex)
                        End Try

                    End If
                Next

                Y = Y + 1

                ' Row spacing is 1.2 Altezza9, although each cell is given a RapportoAltezzaRiga
                ' of 2.5.
                YMargine = CInt(YMargine + (Me.Altezza9) * 1.2)

            Next

        Catch ex As Exception
            ' Only errors outside the per-cell Try reach here and make the method return False.
            MostraErrore(ex)
            Return False
        End Try

        Return True


    End Function

    ''' <summary>
    ''' Same layout and flow as StampaCorpoStipendioMedio_StampaPagina; only the width table
    ''' differs.
    ''' </summary>
    Friend Function StampaCorpoMontanteContributivo_StampaPagina(ByVal DatiGriglia As DataGridView, ByRef IndiceCor As Integer, ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Boolean
        Dim BaseAreastampa As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
        Dim AltezzaAreastampa As Integer = VbStampaFunzioni.FoglioStampa.AltezzaAreaStampa
        Dim XStampaIn As Integer = VbStampaFunzioni.FoglioStampa.PosiXIn
        Dim XStampaFin As Integer = VbStampaFunzioni.FoglioStampa.PosiXFIn
        Dim YStampaIn As Integer = VbStampaFunzioni.FoglioStampa.MargineSuperiore
        Dim YStampaFin As Integer = VbStampaFunzioni.FoglioStampa.LimiteStampaInferiore
        Dim PuntoStampa As New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)

        Dim X As Integer = PuntoStampa.X
        Dim Y As Integer

        Dim QuanteColonne As Integer = DatiGriglia.Columns.Count
        Dim QuanteColonneNoStampa As Integer = 0
        Dim ColonneGriglia(QuanteColonne) As VbStampaFunzioni.TipoDatiStampa
        VbStampaFunzioni.DatiColonneGriglia(ColonneGriglia, DatiGriglia, 0, QuanteColonneNoStampa, False)

        'per uniformare la larghezza delle colonne
        For IndiceColonne As Integer = 0 To ColonneGriglia.Count - 1
            ' Width table for this report: column 0 uses 12; columns 1, 3, 4 and 6 use 20; columns
            ' 2 and 7 use 15; all others use 23.
            Select Case ColonneGriglia(IndiceColonne).IndiceColonna
                Case 0
                    ColonneGriglia(ColonneGriglia(IndiceColonne).IndiceColonna).Larghezza = VBGenerali.TrasformainCentPollici(12)
                Case 1, 3, 4, 6
                    ColonneGriglia(ColonneGriglia(IndiceColonne).IndiceColonna).Larghezza = VBGenerali.TrasformainCentPollici(20)
                Case 2, 7
                    ColonneGriglia(ColonneGriglia(IndiceColonne).IndiceColonna).Larghezza = VBGenerali.TrasformainCentPollici(15)
                Case Else
                    ColonneGriglia(ColonneGriglia(IndiceColonne).IndiceColonna).Larghezza = VBGenerali.TrasformainCentPollici(23)
            End Select
        Next


        Dim RettangoloColonne(QuanteColonne) As Integer

        RettangoloColonne(0) = X

        For Ind2 As Integer = 1 To QuanteColonne - 1
            RettangoloColonne(Ind2) = RettangoloColonne(Ind2 - 1) + ColonneGriglia(Ind2 - 1).Larghezza
        Next

        Y = 1
        Dim ContaRighe As Integer = 0
        Dim YMargine As Integer
        Dim YMargineFine As Integer

        YMargine = PuntoStampa.Y + VBGenerali.TrasformainCentPollici(50)

        For Indice As Integer = 0 To QuanteColonne - 1

            Try

                If ColonneGriglia(Indice).Visibile = True Then

                    Dim Titolo As String = ColonneGriglia(Indice).Testo
                    Dim Intestazione As New ClsTipoDatiStampa

                    With Intestazione
                        .Nome = ColonneGriglia(Indice).Nome
                        .Testo = Titolo
                        .Font = Font8
                        .Coloretesto = Brushes.Black
                        .PennaRettangolo = Me.PennaCor
                        .PennaTesto = Me.PennaCor
                        .ColoreRettangolo = Brushes.Black
                        .ColoraRettangolo = False
                        .DisegnaRettangolo = True
                        .RapportoAltezzaRiga = 3
                        .Larghezza = ColonneGriglia(Indice).Larghezza
                        .LarghezzaF = ColonneGriglia(Indice).Larghezza
                        .AllineamentoOrizzontale = "Centro"
                        .AllineamentoF = StringAlignment.Center
                        .PosiX = RettangoloColonne(Indice)
                        .PosiY = YMargine
                    End With

                    C_StampaTestoCor(Intestazione, e)

                End If

            Catch ex As Exception
                MostraErrore(ex, ex.StackTrace.ToString)
            End Try

        Next

        YMargine = CInt(YMargine + Me.Altezza9 * 3)

        Y = Y + 1

        'ho cambiato indice e l'ho fatto partire da zero
        'marzo 2014

        Try

            ' Prints every grid row in one pass with no page-height limit, one row every 1.2
            ' Altezza9.
            For Each cRIGA As DataGridViewRow In DatiGriglia.Rows

                For Indice As Integer = 0 To QuanteColonne - 1
                    Dim cella As DataGridViewCell = cRIGA.Cells(Indice)
                    If cella.Visible = True Then
                        Try
                            Dim Cellavalore As New ClsTipoDatiStampa
                            With Cellavalore
                                .Nome = Indice.ToString
                                .Testo = cella.FormattedValue.ToString
                                .Font = Font8
                                .Coloretesto = Brushes.Black
                                .PennaRettangolo = Me.PennaCor
                                .PennaTesto = Me.PennaCor
                                .ColoreRettangolo = Brushes.Black
                                .ColoraRettangolo = False
                                .DisegnaRettangolo = True
                                .RapportoAltezzaRiga = 2.5
                                .Larghezza = ColonneGriglia(Indice).Larghezza
                                .LarghezzaF = ColonneGriglia(Indice).Larghezza
                                .AllineamentoF = ColonneGriglia(Indice).AllineamentoF
                                .PosiX = RettangoloColonne(Indice)
                                .PosiY = YMargine
                            End With
                            C_StampaTestoCor(Cellavalore, e)
                        Catch ex As Exception
                            MostraErrore(ex)
                        End Try

                    End If
                Next

                Y = Y + 1

                YMargine = CInt(YMargine + (Me.Altezza9) * 1.2)

            Next

        Catch ex As Exception
            ' An error outside the per-cell handling is shown, and False tells the caller the body
            ' did not finish.
            MostraErrore(ex)
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Prints a header row and every grid row from column 1 onward. It shrinks the column widths to
    ''' fit the print area when needed and uses its own font and pen instead of the class members.
    ''' It returns False only if an error escapes the row loop.
    ''' </summary>
    Friend Function StampaCorpo_EmolumentiDirigente(ByRef DatiStampa As VbStampaFunzioni.TipoDatiStampa(,), ByVal DatiGriglia As DataGridView, ByRef IndiceCor As Integer, ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Boolean

        ' These fonts and the pen are created per call and released in the Finally block at the
        ' end.
        Dim FonteTesto As New Font("Arial", 9, FontStyle.Regular)
        Dim FonteTestoSpecifico As New Font("Arial", 9, FontStyle.Italic)
        Dim Penna As New Pen(Color.Black, 0.05)
        ' Row spacing below is based on the font's line height instead of Altezza9.
        Dim AltezzaCar As Integer = FonteTesto.Height
        Dim BaseAreastampa As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
        Dim PuntoStampa As New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)
        Dim XStampaFin As Integer = VbStampaFunzioni.FoglioStampa.PosiXFIn
        Dim YStampaFin As Integer = VbStampaFunzioni.FoglioStampa.PosiYFin
        Dim X As Integer = PuntoStampa.X
        Dim Y As Integer

        'variabili per le colonne
        Dim QuanteColonne As Integer = DatiGriglia.Columns.Count
        Dim ColonneGriglia(QuanteColonne) As VbStampaFunzioni.TipoDatiStampa
        ' The two zero arguments are passed directly. The widths from the grid are kept and scaled
        ' below instead of being replaced by a table.
        VbStampaFunzioni.DatiColonneGriglia(ColonneGriglia, DatiGriglia, 0, 0, False)
        Dim AreaTotaleColonneGriglia As Integer = 0
        For Ind1 As Integer = 0 To ColonneGriglia.Count - 1
            ' Every IndiceColonna is cleared to 0 while the widths of all descriptors are summed,
            ' including slot 0 and the extra last slot.
            ColonneGriglia(Ind1).IndiceColonna = 0
            AreaTotaleColonneGriglia += ColonneGriglia(Ind1).Larghezza
        Next
        ' Ratio of print area to total column width. For example, an area of 800 with columns
        ' totalling 1000 gives 0.8, so each width is multiplied by 0.8 × 0.95 = 0.76, and a column
        ' of 100 becomes 76. A total of zero gives a ratio that is not below 1, so nothing is
        ' scaled.
        Dim PercentualeConversione As Single = BaseAreastampa / AreaTotaleColonneGriglia
        If PercentualeConversione < 1 Then
            For IndiceColonne As Integer = 0 To ColonneGriglia.Count - 1
                ' The extra 0.95 leaves about 5% of the area free after scaling. CInt rounds each
                ' width to a whole number.
                ColonneGriglia(IndiceColonne).Larghezza = CInt(ColonneGriglia(IndiceColonne).Larghezza * PercentualeConversione * 0.95)
                ColonneGriglia(IndiceColonne).LarghezzaF = CInt(ColonneGriglia(IndiceColonne).LarghezzaF * PercentualeConversione * 0.95)
            Next
        End If

        Dim RettangoloColonne(QuanteColonne) As Integer
        Dim ColonneCorpo(QuanteColonne) As VbStampaFunzioni.TipoDatiStampa

        Dim XColonne As Integer = X

        ' Column 1 starts at the fixed value TrasformainCentPollici(15), and column 0 is not
        ' positioned or printed.
        RettangoloColonne(1) = VBGenerali.TrasformainCentPollici(15)

        For Ind2 As Integer = 2 To QuanteColonne - 1
            RettangoloColonne(Ind2) = RettangoloColonne(Ind2 - 1) + ColonneGriglia(Ind2 - 1).Larghezza
        Next

        'stampo l'intestazione della colonna
        Y = 1
        ' The header row here sits TrasformainCentPollici(60) below the top print position, lower
        ' than in the other methods.
        Dim YMargine As Integer = PuntoStampa.Y + VBGenerali.TrasformainCentPollici(60)

        ' Headers are drawn for every column from 1 upward, and no visibility check is made.
        For Indice As Integer = 1 To QuanteColonne - 1

            Dim CelleIntestazioni As VbStampaFunzioni.TipoDatiStampa
            CelleIntestazioni.Nome = ColonneGriglia(Indice).Nome
            CelleIntestazioni.Testo = ColonneGriglia(Indice).Testo
            CelleIntestazioni.Font = FonteTesto
            CelleIntestazioni.Coloretesto = Brushes.Black
            CelleIntestazioni.PennaRettangolo = Penna
            CelleIntestazioni.PennaTesto = Penna
            CelleIntestazioni.ColoreRettangolo = Brushes.Black
            CelleIntestazioni.ColoraRettangolo = False
            CelleIntestazioni.DisegnaRettangolo = True
            CelleIntestazioni.RapportoAltezzaRiga = 2
            CelleIntestazioni.Larghezza = ColonneGriglia(Indice).Larghezza
            CelleIntestazioni.LarghezzaF = ColonneGriglia(Indice).Larghezza
            CelleIntestazioni.AllineamentoF = StringAlignment.Center
            CelleIntestazioni.PosiX = RettangoloColonne(Indice)
            CelleIntestazioni.PosiY = YMargine

            StampaTestoCor(CelleIntestazioni, e)

        Next

        ' Leaves 2.5 line heights for the header, whose RapportoAltezzaRiga is 2.
        YMargine = CInt(YMargine + AltezzaCar * 2.5)

        Y = Y + 1

        Try

            For Each cRIGA As DataGridViewRow In DatiGriglia.Rows

                For Indice As Integer = 1 To QuanteColonne - 1
                    Dim cella As DataGridViewCell = cRIGA.Cells(Indice)
                    Try
                        Dim Cellavalore As VbStampaFunzioni.TipoDatiStampa
                        ' Combo box cells print their displayed text, while other cells print
                        ' their raw Value converted with ToString.
                        If TypeOf cella Is DataGridViewComboBoxCell Then
                            Cellavalore.Testo = cella.FormattedValue.ToString
                        Else
                            ' If Value is Nothing, ToString throws. The empty Catch below swallows
                            ' it, and that cell is not drawn.
                            Cellavalore.Testo = cella.Value.ToString
                        End If

                        Cellavalore.Nome = Indice.ToString
                        Cellavalore.Font = FonteTesto
                        Cellavalore.Coloretesto = Brushes.Black
                        Cellavalore.PennaRettangolo = Penna
                        Cellavalore.PennaTesto = Penna
                        Cellavalore.ColoreRettangolo = Brushes.Black
                        Cellavalore.ColoraRettangolo = False
                        Cellavalore.DisegnaRettangolo = True
                        Cellavalore.RapportoAltezzaRiga = 1.2
                        Cellavalore.Larghezza = ColonneGriglia(Indice).Larghezza
                        Cellavalore.LarghezzaF = ColonneGriglia(Indice).Larghezza
                        ' Columns 1 and 3 are centred, columns 2 and 5 are left-aligned, and all
                        ' others are right-aligned.
                        Select Case Indice
                            Case 1, 3
                                Cellavalore.AllineamentoF = StringAlignment.Center
                            Case 2, 5
                                Cellavalore.AllineamentoF = StringAlignment.Near
                            Case Else
                                Cellavalore.AllineamentoF = StringAlignment.Far
                        End Select
                        Cellavalore.PosiX = RettangoloColonne(Indice)
                        Cellavalore.PosiY = YMargine
                        ' Body cells go through VbStampaFunzioni.StampaTestoCor, explicitly
                        ' qualified.
                        VbStampaFunzioni.StampaTestoCor(Cellavalore, e)
                    Catch ex As Exception

                    End Try
                Next

                Y = Y + 1

                ' Each data row advances 1.2 times the font's line height.
                YMargine = CInt(YMargine + AltezzaCar * 1.2)

            Next

        Catch ex As Exception
            MostraErrore(ex)
            Return False
        Finally
            ' Runs on both the success and the error path, so the font, italic font and pen
            ' created at the top are released once the Try block has been entered.
            FonteTesto.Dispose()
            FonteTestoSpecifico.Dispose()
            Penna.Dispose()
        End Try

        Return True


    End Function

End Class
