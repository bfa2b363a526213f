' Draws the rows of a DataGridView as a bordered table on a printed page, one page per PrintPage
' call. A header row is built from the column data filled by DatiColonneGriglia. The same column
' widths then place each body cell from left to right. The ByRef IndiceCor carries the next row to
' print from one call to the next. The caller must pass back the value left by the previous page
' and keep printing while HasMorePages is set.
Imports Pensioni_2024.ClsFileAdapter.FileInputAdapter
Imports Pensioni_2024.ClsFileAdapter.FileOutputAdapter

Partial Public Class ClsStampaCorpoReporter

    ''' <summary>
    ''' Fonts and pen shared by every cell this class draws; the table header and body both use
    ''' Font9 and PennaCor.
    ''' </summary>
    Friend Font8 As Font = New Font("Arial", 8, FontStyle.Regular)
    Friend Font9 As Font = New Font("Arial", 9, FontStyle.Regular)
    Friend Font9B As Font = New Font("Arial", 9, FontStyle.Bold)
    Friend Font9I As Font = New Font("Arial", 9, FontStyle.Italic)
    Friend Font10 As Font = New Font("Arial", 10, FontStyle.Regular)
    Friend Font10I As Font = New Font("Arial", 10, FontStyle.Italic)
    Friend Font10IB As Font = New Font("Arial", 10, FontStyle.Regular)
    Friend Font14 As Font = New Font("Arial", 14, FontStyle.Regular)
    Friend Font14I As Font = New Font("Arial", 14, FontStyle.Italic)
    Friend Font14BI As Font = New Font("Arial", 14, FontStyle.Bold Or FontStyle.Italic)
    Friend PennaCor As Pen = New Pen(Color.Black, 0.05)

    ''' <summary>
    ''' Line heights of the fonts, used as vertical steps; Altezza9 sets the spacing of both the
    ''' header and the body rows.
    ''' </summary>
    Friend Altezza8 As Integer = Font8.Height
    Friend Altezza9 As Integer = Font9.Height
    Friend Altezza10 As Integer = Font10I.Height
    ''' <summary>
    ''' Stampa elenco e anzianità dei dipendenti
    ''' </summary>
    Friend Function StampaCorpoCarriera(ByRef DatiStampa(,) As TipoDatiStampa, DatiGriglia As DataGridView, ByRef IndiceCor As Integer, e As System.Drawing.Printing.PrintPageEventArgs) As Boolean
        Dim AreaPerStampare As Integer = FoglioStampa.BaseAreaStampa()
        Dim PuntoPrimaRigaPrimaColonna As Point = New Point(FoglioStampa.PosiXIn(), FoglioStampa.PosiYIn())
        Dim UltimaColonna As Integer = FoglioStampa.PosiXFIn()
        Dim UltimaRiga As Integer = FoglioStampa.PosiYFin()
        Dim PuntoPrimaColonna As Integer = PuntoPrimaRigaPrimaColonna.X
        Dim NCol As Integer = DatiGriglia.Columns.Count
        Dim DatiStampaInterno() As TipoDatiStampa = New TipoDatiStampa(NCol) {}
        ' Fills DatiStampaInterno with the name, header text and width of each grid column; those
        ' widths drive both the column positions and the cell sizes below.
        DatiColonneGriglia(DatiStampaInterno, DatiGriglia, 0, 0, False)
        Dim PosizioneX(NCol) As Integer
        Dim LarghezzaColonne(NCol) As Integer
        Dim DatiStampaNuovo(NCol) As TipoDatiStampa
        Dim PosizioneY As Integer
        Dim PosiX As Integer
        Dim PosiY As Integer
        Dim i As Integer
        Dim riga As DataGridViewRow
        Dim c As Integer

        Dim CelDG As DataGridViewCell
        Dim Cella As TipoDatiStampa

        PosiX = PuntoPrimaColonna
        ' Column 0 is never printed. Column 1 starts at a fixed left offset and each later column
        ' starts where the previous one ends, so with widths 100 and 200, column 3 starts 300 past
        ' column 1.
        PosizioneX(1) = TrasformainCentPollici(15)
        For i = 2 To NCol - 1
            PosizioneX(i) = PosizioneX(i - 1) + DatiStampaInterno(i - 1).Larghezza
        Next
        i = 1
        ' The header row sits at a fixed offset below the top of the printable area and is drawn
        ' twice as tall as a body row.
        PosiY = PuntoPrimaRigaPrimaColonna.Y + TrasformainCentPollici(60)
        For c = 1 To NCol - 1
            StampaTestoCor(New TipoDatiStampa With {.Nome = DatiStampaInterno(c).Nome,
                                                    .Testo = DatiStampaInterno(c).Testo,
                                                    .Font = Font9, .Coloretesto = Brushes.Black,
                                                    .PennaRettangolo = PennaCor,
                                                    .PennaTesto = PennaCor,
                                                    .ColoreRettangolo = Brushes.Black,
                                                    .ColoraRettangolo = False,
                                                    .DisegnaRettangolo = True,
                                                    .RapportoAltezzaRiga = 2.0,
                                                    .Larghezza = DatiStampaInterno(c).Larghezza,
                                                    .LarghezzaF = DatiStampaInterno(c).Larghezza,
                                                    .AllineamentoF = StringAlignment.Center,
                                                    .PosiX = PosizioneX(c),
                                                    .PosiY = PosiY}, e)
        Next
        ' Body rows start two and a half line heights below the header; with Altezza9 of 15 the
        ' product 37.5 is rounded into the Integer PosiY.
        PosiY = PosiY + Altezza9 * 2.5
        i += 1

        Try
            For Each riga In DatiGriglia.Rows
                ' Rows already printed on earlier pages are skipped.
                If riga.Index < IndiceCor Then Continue For
                ' The row at IndiceCor is always drawn even if it overflows, so each page prints
                ' at least one row and the run cannot stall on the same row. A later row that
                ' would cross UltimaRiga is saved as the start of the next page.
                If riga.Index > IndiceCor AndAlso PosiY + Altezza9 * 1.2 > UltimaRiga Then
                    IndiceCor = riga.Index
                    e.HasMorePages = True
                    Return True
                End If
                For c = 1 To NCol - 1
                    CelDG = riga.Cells(c)
                    Try
                        ' Column 1 prints its formatted value so the grid's display format
                        ' applies; other columns print the raw value. A cell with no value throws,
                        ' and the empty handler skips only that cell.
                        If c = 1 Then
                            Cella.Testo = CelDG.FormattedValue.ToString
                        Else
                            Cella.Testo = CelDG.Value.ToString
                        End If
                        Cella.Nome = c.ToString
                        Cella.Font = Font9
                        Cella.Coloretesto = Brushes.Black
                        Cella.PennaRettangolo = PennaCor
                        Cella.PennaTesto = PennaCor
                        Cella.ColoreRettangolo = Brushes.Black
                        Cella.ColoraRettangolo = False
                        Cella.DisegnaRettangolo = True
                        Cella.RapportoAltezzaRiga = 1.2
                        Cella.Larghezza = DatiStampaInterno(c).Larghezza
                        Cella.LarghezzaF = DatiStampaInterno(c).Larghezza
                        ' Columns 1 and 3 are centred, columns 2 and 5 are left-aligned, and every
                        ' other column is right-aligned.
                        Select Case c
                            Case 1, 3
                                Cella.AllineamentoF = StringAlignment.Center
                            Case 2, 5
                                Cella.AllineamentoF = StringAlignment.Near
                            Case Else
                                Cella.AllineamentoF = StringAlignment.Far
                        End Select
                        Cella.PosiX = PosizioneX(c)
                        Cella.PosiY = PosiY
                        StampaTestoCor(Cella, e)

                    Catch ex As Exception
                    End Try
                Next
                i += 1
                ' Each body row moves down 1.2 line heights, matching its RapportoAltezzaRiga; for
                ' a height of 15 that is 18.
                PosiY = PosiY + Altezza9 * 1.2
            Next
            ' After the last row the index is reset so a new print run starts from the top.
            ' HasMorePages stays unset, so printing ends.
            IndiceCor = 0

        Catch ex As Exception
            ' Any other failure is shown, and False tells the caller that the page was not
            ' completed.
            MostraErrore(ex, "", "")
            Return False
        End Try

        Return True

    End Function

End Class
