' Lays out report tables on a page using the PrintPageEventArgs passed in. Column X positions are
' accumulated from column widths, and row Y positions are stepped by the font height.
' StampaCorpoDatiTabelle draws one page of a DataTable through VbStampaFunzioni.StampaTestoCor and
' advances a ByRef row index, so repeated page events continue where the previous one stopped.
' BakStampaCorpoDatiGriglia fills a TipoDatiStampa matrix from a DataGridView without drawing
' anything. AggiornaValoreTesto picks how many decimals to show from the size of a value.
Imports System.Drawing.Printing

Partial Module VBStampaReport

    ''' <summary>
    ''' Select Case takes the first Case that matches, so values on a shared bound go to the earlier
    ''' branch: 0 gives empty text, 1 gets N3, 100 gets N2, 999 gets N1 and 100000 gets N0. The
    ''' range is chosen on the absolute value, but the signed value is formatted, so -0.5 becomes
    ''' -0.500 with the current culture's separator. Above 100000 the text becomes INF when the
    ''' default string is longer than five characters. Otherwise, and for NaN, which matches no
    ''' range, Testo keeps Predefinito.
    ''' </summary>
    Friend Function AggiornaValoreTesto(Valore As Single, ByRef Testo As String, Optional Predefinito As String = "", Optional ByRef NumeroDecimali As Integer = -1) As Boolean
        Try
            Testo = Predefinito
            Dim ValoreAssoluto As Single = Math.Abs(Valore)
            Select Case ValoreAssoluto
                Case 0
                    Testo = ""
                Case 0 To 0.0001
                    Testo = Valore.ToString("N5")
                Case 0.0001 To 0.001
                    Testo = Valore.ToString("N4")
                Case 0.001 To 1
                    Testo = Valore.ToString("N3")
                Case 1 To 100
                    Testo = Valore.ToString("N2")
                Case 100 To 999
                    Testo = Valore.ToString("N1")
                Case 999 To 100000
                    Testo = Valore.ToString("N0")
                Case Else
                    If Valore.ToString.Length > 5 Then Testo = "INF"
            End Select
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Aggiorna Testo", "")
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Prints at most _NumeroRighe rows of DatiTabella, starting at IndiceCor, under a
    ''' double-height header taken from row 0 of DatiStampa. That header row also supplies each
    ''' column's name, width, format and alignment. Only column indexes 1 through UBound(DatiStampa,
    ''' 2) - 1 are printed. The header entries are set in place, so the caller's array keeps the
    ''' font, pens and positions afterwards. On return IndiceCor is the first unprinted row, or
    ''' Rows.Count once the table is finished.
    ''' </summary>
    Friend Function StampaCorpoDatiTabelle(ByRef DatiStampa As VbStampaFunzioni.TipoDatiStampa(,), DatiTabella As DataTable, ByRef IndiceCor As Integer, _NumeroRighe As Integer, e As PrintPageEventArgs) As Boolean
        Dim FontNormale As New Font("Arial", 9, FontStyle.Regular)
        Dim Penna As New Pen(Color.Black, 0.05F)
        Dim AltezzaRiga As Integer = FontNormale.Height
        Dim BaseArea As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa()
        Dim PuntoIniziale As New Point(VbStampaFunzioni.FoglioStampa.PosiXIn(), VbStampaFunzioni.FoglioStampa.PosiYIn())
        Dim PosiXFine As Integer = VbStampaFunzioni.FoglioStampa.PosiXFIn()
        Dim PosiYFine As Integer = VbStampaFunzioni.FoglioStampa.PosiYFin()
        Dim PosiXIniziale As Integer = PuntoIniziale.X
        Dim NumeroColonne As Integer = UBound(DatiStampa, 2)
        Dim NumeroRighe As Integer = _NumeroRighe
        Dim UltimaRiga As Integer = NumeroRighe - 1
        Dim IndiceIniziale As Integer = IndiceCor
        Dim IndiceFinale As Integer = IndiceCor + UltimaRiga
        ' Clamps the last index to the end of the table. With 45 rows, IndiceCor 40 and 20 rows
        ' per page, IndiceFinale becomes 44. With 40 rows, IndiceCor 20 and 20 per page, it
        ' becomes 39, the loop ends normally and IndiceCor becomes 40, the same value the early
        ' exit would give.
        If IndiceCor + NumeroRighe >= DatiTabella.Rows.Count Then IndiceFinale = DatiTabella.Rows.Count - 1

        Dim PosizioniX(NumeroColonne) As Integer
        Dim PosiX As Integer = PosiXIniziale
        Dim PosiY As Integer
        Dim AltezzaIntestazione As Integer
        ' Column 1 starts 15 converted units from the left, and each following column starts where
        ' the previous one ends. With widths 100 and 200 for columns 1 and 2, column 3 starts 300
        ' units past column 1.
        PosizioniX(1) = VBGenerali.TrasformainCentPollici(15)
        Dim Colonna As Integer
        For Colonna = 2 To NumeroColonne - 1
            PosizioniX(Colonna) = PosizioniX(Colonna - 1) + DatiStampa(0, Colonna - 1).Larghezza
        Next
        PosiY = CInt(PuntoIniziale.Y + VBGenerali.TrasformainCentPollici(53))
        AltezzaIntestazione = AltezzaRiga * 2

        For ColonnaIntestazione As Integer = 1 To NumeroColonne - 1
            With DatiStampa(0, ColonnaIntestazione)
                .Font = FontNormale
                .Coloretesto = Brushes.Black
                .PennaRettangolo = Penna
                .PennaTesto = Penna
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .Altezza = AltezzaIntestazione
                .RapportoAltezzaRiga = 2
                .PosiX = PosizioniX(ColonnaIntestazione)
                .PosiY = PosiY
            End With
            VbStampaFunzioni.StampaTestoCor(DatiStampa(0, ColonnaIntestazione), e)
        Next
        ' Leaves one empty line between the double-height header and the first data row.
        PosiY = PosiY + AltezzaIntestazione + AltezzaRiga

        Try
            ' Both bounds are inclusive, so the loop covers NumeroRighe indexes.
            For Indice As Integer = IndiceIniziale To IndiceIniziale + UltimaRiga
                ' Stops as soon as the table runs out partway down the page; setting IndiceCor to
                ' Rows.Count marks every row as printed.
                If Indice > DatiTabella.Rows.Count - 1 Then
                    IndiceCor = DatiTabella.Rows.Count
                    Return True
                End If
                Dim Riga As DataRow = DatiTabella.Rows(Indice)
                For ColonnaDati As Integer = 1 To NumeroColonne - 1
                    Dim NomeColonna As String = DatiStampa(0, ColonnaDati).Nome
                    Dim TestoCella As String = ""
                    Dim Formato As String = DatiStampa(0, ColonnaDati).FormatoStampa
                    ' Null cells print empty. Values that convert to Decimal use the column's
                    ' FormatoStampa when positive and print as plain 0 when zero; negative values
                    ' get no text. Non-numeric values raise InvalidCastException and print as
                    ' their string. Any other conversion error is reported and leaves the cell
                    ' empty.
                    If Not Riga.IsNull(NomeColonna) Then
                        Try
                            Dim ValoreCella As Decimal = CDec(Riga(NomeColonna))
                            If ValoreCella > 0 Then
                                TestoCella = Format(ValoreCella, Formato)
                            ElseIf ValoreCella = 0 Then
                                TestoCella = CStr(ValoreCella)
                            End If
                        Catch ex As InvalidCastException
                            TestoCella = CStr(Riga(NomeColonna))
                        Catch ex As Exception
                            VBGenerali.MostraErrore(ex, "0", "Stampa Corpo Tabella")
                        End Try
                    End If
                    Try
                        ' Each cell gets a new TipoDatiStampa at single row height. Width and both
                        ' alignment fields are copied from the header entry so body cells line up
                        ' under their headers. A drawing error is reported and the loop moves on
                        ' to the next column.
                        VbStampaFunzioni.StampaTestoCor(New VbStampaFunzioni.TipoDatiStampa With {
                            .Testo = TestoCella,
                            .Nome = ColonnaDati.ToString,
                            .Font = FontNormale,
                            .Coloretesto = Brushes.Black,
                            .PennaRettangolo = Penna,
                            .PennaTesto = Penna,
                            .ColoreRettangolo = Brushes.Black,
                            .ColoraRettangolo = False,
                            .DisegnaRettangolo = True,
                            .RapportoAltezzaRiga = 1,
                            .Larghezza = DatiStampa(0, ColonnaDati).Larghezza,
                            .LarghezzaF = DatiStampa(0, ColonnaDati).Larghezza,
                            .AllineamentoF = DatiStampa(0, ColonnaDati).AllineamentoF,
                            .AllineamentoCor = DatiStampa(0, ColonnaDati).AllineamentoCor,
                            .PosiX = PosizioniX(ColonnaDati),
                            .PosiY = PosiY}, e)
                    Catch ex As Exception
                        VBGenerali.MostraErrore(ex, "0", "Stampa Corpo Tabella")
                    End Try
                Next
                PosiY = PosiY + AltezzaRiga
            Next
        Catch ex As Exception
            ' Any failure outside the per-cell handlers returns False and leaves IndiceCor as it
            ' was on entry.
            VBGenerali.MostraErrore(ex, "", "")
            Return False
        End Try
        ' Reached when the page fills; IndiceCor moves to the first row not yet printed.
        IndiceCor = IndiceFinale + 1
        Return True
    End Function

    Private Function EldazaStampaRigaServizi(PosizY As Integer, PosizX As Integer, ByRef e As PrintPageEventArgs) As Boolean
        Dim FontNormale As New Font("Arial", 9, FontStyle.Regular)
        Dim FontCorsivo As New Font("Arial", 9, FontStyle.Italic)
        Dim AltezzaRiga As Integer = 5
        Dim LarghezzaDescrizione As Integer = 90
        Dim PosiYIniziale As Integer = PosizY
        Dim PuntoDescrizione As New Point(PosizX, PosizY)
        Dim PuntoValore1 As New Point(PosizX + 120, PosizY)
        Dim PuntoValore2 As New Point(PosizX + 130, PosizY)
        Dim PuntoValore3 As New Point(PosizX + 140, PosizY)
        Dim DimensioneDescrizione As New Size(LarghezzaDescrizione, AltezzaRiga)
        Dim DimensioneDescrizioneF As New SizeF(LarghezzaDescrizione, AltezzaRiga)
        Dim DimensioneValore As New Size(10, AltezzaRiga)
        Dim DimensioneValoreF As New SizeF(DimensioneValore.Width, DimensioneValore.Height)
        Dim Formato As New StringFormat
        Dim Grassetto As Boolean = False
        Dim Bordo As Boolean = True
        Dim Penna As New Pen(Color.Black, 0.05F)
        Formato.LineAlignment = StringAlignment.Center
        Dim DatiRiga As VbStampaFunzioni.TipoDatiStampa = Nothing
        For Riga As Integer = 1 To 15
            Dim Descrizione As String = ""
            Dim Valore1 As String = ""
            Dim Valore2 As String = ""
            Dim Valore3 As String = ""
            Select Case Riga
                Case 1, 2
                    PuntoDescrizione.Y = PosiYIniziale + AltezzaRiga * Riga
                    Formato.Alignment = StringAlignment.Near
                Case 3 To 6
                    PuntoDescrizione.Y = PosiYIniziale + AltezzaRiga * Riga + 2
                    Formato.Alignment = StringAlignment.Near
                Case 7 To 9
                    PuntoDescrizione.Y = PosiYIniziale + AltezzaRiga * Riga + 4
                    Formato.Alignment = StringAlignment.Near
                Case 10 To 13
                    PuntoDescrizione.Y = PosiYIniziale + AltezzaRiga * Riga + 6
                    Formato.Alignment = StringAlignment.Near
                Case 14, 15
                    PuntoDescrizione.Y = PosiYIniziale + AltezzaRiga * Riga + 9
                    Formato.Alignment = StringAlignment.Far
            End Select
            PuntoValore1.Y = PuntoDescrizione.Y
            PuntoValore2.Y = PuntoDescrizione.Y
            PuntoValore3.Y = PuntoDescrizione.Y
            Formato.Alignment = StringAlignment.Center
            VbStampaFunzioni.StampaTestoCor(DatiRiga, e)
        Next
        Return True
    End Function

    ''' <summary>
    ''' Fills DatiStampa from a DataGridView without drawing anything. Row 1 receives the header,
    ''' and each grid row goes to the next DatiStampa row from row 2 on, with its text, width,
    ''' alignment and position. Column metrics come from DatiColonneGriglia, written into a local
    ''' array one element longer than the column count.
    ''' </summary>
    Friend Function BakStampaCorpoDatiGriglia(ByRef DatiStampa As VbStampaFunzioni.TipoDatiStampa(,), DatiGriglia As DataGridView, ByRef IndiceCor As Integer, e As PrintPageEventArgs) As Boolean
        Dim FontNormale As New Font("Arial", 9, FontStyle.Regular)
        Dim FontCorsivo As New Font("Arial", 9, FontStyle.Italic)
        Dim Penna As New Pen(Color.Black, 0.05F)
        Dim AltezzaRiga As Integer = FontNormale.Height
        Dim BaseArea As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa()
        Dim PuntoIniziale As New Point(VbStampaFunzioni.FoglioStampa.PosiXIn(), VbStampaFunzioni.FoglioStampa.PosiYIn())
        Dim PosiXFine As Integer = VbStampaFunzioni.FoglioStampa.PosiXFIn()
        Dim PosiYFine As Integer = VbStampaFunzioni.FoglioStampa.PosiYFin()
        Dim PosiXIniziale As Integer = PuntoIniziale.X
        Dim NumeroColonne As Integer = DatiGriglia.Columns.Count
        Dim DatiColonne(NumeroColonne) As VbStampaFunzioni.TipoDatiStampa
        VbStampaFunzioni.DatiColonneGriglia(DatiColonne, DatiGriglia, 0, 0, False)
        Dim PosizioniX(NumeroColonne) As Integer
        Dim PosizioniY(NumeroColonne) As Integer
        Dim DatiRiga(NumeroColonne) As VbStampaFunzioni.TipoDatiStampa
        Dim PosiX As Integer = PosiXIniziale
        PosizioniX(1) = VBGenerali.TrasformainCentPollici(15)
        Dim Colonna As Integer
        For Colonna = 2 To NumeroColonne - 1
            PosizioniX(Colonna) = PosizioniX(Colonna - 1) + DatiColonne(Colonna - 1).Larghezza
        Next
        Dim IndiceRiga As Integer = 1
        Dim PosiY As Integer = CInt(PuntoIniziale.Y + VBGenerali.TrasformainCentPollici(60))
        ' Unlike the body loop, this header loop includes column 0, whose X stays 0 because
        ' PosizioniX(0) is never assigned.
        For ColonnaIntestazione As Integer = 0 To NumeroColonne - 1
            With DatiStampa(IndiceRiga, ColonnaIntestazione)
                .Nome = DatiColonne(ColonnaIntestazione).Nome
                .Testo = DatiColonne(ColonnaIntestazione).Testo
                .Font = FontNormale
                .Coloretesto = Brushes.Black
                .PennaRettangolo = Penna
                .PennaTesto = Penna
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 2
                .Larghezza = DatiColonne(ColonnaIntestazione).Larghezza
                .LarghezzaF = DatiColonne(ColonnaIntestazione).Larghezza
                .AllineamentoF = StringAlignment.Center
                .PosiX = PosizioniX(ColonnaIntestazione)
                .PosiY = PosiY
            End With
        Next
        ' The header takes 2.5 line heights and each body row takes 1.2. With a font height of 15,
        ' PosiY moves by CInt(37.5) = 38 after the header and by 18 for each row.
        PosiY = CInt(PosiY + AltezzaRiga * 2.5)
        IndiceRiga += 1
        Try
            For Each RigaGriglia As DataGridViewRow In DatiGriglia.Rows
                For ColonnaDati As Integer = 1 To NumeroColonne - 1
                    Dim Cella As DataGridViewCell = RigaGriglia.Cells(ColonnaDati)
                    ' Any exception for a cell, such as a Nothing Value or a row index past the
                    ' bounds of DatiStampa, is swallowed. That entry keeps whatever fields were
                    ' set before the failure.
                    Try
                        With DatiStampa(IndiceRiga, ColonnaDati)
                            ' Column 1 uses the grid's display-formatted text. Other columns use
                            ' the raw Value's ToString, so their text depends on the value's type
                            ' and the current culture.
                            If ColonnaDati = 1 Then
                                .Testo = Cella.FormattedValue.ToString
                            Else
                                .Testo = Cella.Value.ToString
                            End If
                            .Nome = ColonnaDati.ToString
                            .Font = FontNormale
                            .Coloretesto = Brushes.Black
                            .PennaRettangolo = Penna
                            .PennaTesto = Penna
                            .ColoreRettangolo = Brushes.Black
                            .ColoraRettangolo = False
                            .DisegnaRettangolo = True
                            .RapportoAltezzaRiga = 1.2F
                            .Larghezza = DatiColonne(ColonnaDati).Larghezza
                            .LarghezzaF = DatiColonne(ColonnaDati).Larghezza
                            ' Alignment is fixed by column index: columns 1 and 3 are centred, 2
                            ' and 5 are left-aligned, and all others are right-aligned.
                            Select Case ColonnaDati
                                Case 1, 3
                                    .AllineamentoF = StringAlignment.Center
                                Case 2, 5
                                    .AllineamentoF = StringAlignment.Near
                                Case Else
                                    .AllineamentoF = StringAlignment.Far
                            End Select
                            .PosiX = PosizioniX(ColonnaDati)
                            .PosiY = PosiY
                        End With
                    Catch ex As Exception
                    End Try
                Next
                IndiceRiga += 1
                PosiY = CInt(PosiY + AltezzaRiga * 1.2)
            Next
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "", "")
            Return False
        End Try
        Return True
    End Function

End Module
