' Builds cell descriptors for printed tables in three Friend functions of ClsStampaCorpoReporter
' that follow one pattern. Each reads the print area from VbStampaFunzioni.FoglioStampa and turns
' fixed column widths into print units with VBGenerali.TrasformainCentPollici. It then derives
' column X positions by adding widths left to right, and emits a heading row followed by one
' descriptor per data cell, styled with the class members Font8, Font9, Font9B, PennaCor, Altezza8
' and Altezza9. StampaCorpoStipendioMedio_StampaPagina appends to a list from a DataGridView;
' EldazaStampaCorpo_EmolumentiDirigente resizes and fills a TipoDatiStampa matrix from the grid's
' bound DataTable and draws its headings at once through StampaTestoCor;
' EldazaStampaCorpoEmolumentiDirigente_StampaPagina fills a matrix the caller allocated and stops
' at a Y limit. Errors go to VBGenerali.MostraErrore or are swallowed per cell, and a False return
' marks a failure.
Imports System.Drawing.Printing

Partial Public Class ClsStampaCorpoReporter

    ''' <summary>
    ''' Turns a DataGridView into a flat list of cell descriptors, headings first and then each
    ''' row's visible cells in column order. The new entries are appended after whatever DatiStampa
    ''' already holds. No X or Y is stored on the entries, so a consumer has only their order and
    ''' widths to lay them out. Returns False only when walking the grid rows fails; a failing
    ''' heading or cell does not stop it.
    ''' </summary>
    Friend Function StampaCorpoStipendioMedio_StampaPagina(ByRef DatiStampa As List(Of ClsTipoDatiStampa),
                                                       ByVal DatiGriglia As DataGridView,
                                                       ByRef IndiceCor As Integer,
                                                       ByVal e As PrintPageEventArgs) As Boolean
        ' Page area bounds come from the shared FoglioStampa settings; the same four reads open
        ' each method in this file.
        Dim LimiteAreaStampa As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
        Dim PuntoAltoAreaStampa As Point = New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)
        Dim PuntoBasssoAreeStampa As Integer = VbStampaFunzioni.FoglioStampa.PosiXFIn
        Dim PuntoBassoUsatoPagina As Integer = VbStampaFunzioni.FoglioStampa.PosiYFin


        Dim PosizioneIniziale As Integer = PuntoAltoAreaStampa.X
        Dim ColonnaCorrente As Integer
        Dim RigaCorrente As Integer
        Dim PosizioneY As Integer


        Dim TotaleColonne As Integer = DatiGriglia.Columns.Count
        Dim YStampate As Integer

        ' VB array bounds are inclusive, so this holds TotaleColonne + 1 entries, indexes 0
        ' through TotaleColonne.
        Dim DatiStampaColonne(TotaleColonne) As VbStampaFunzioni.TipoDatiStampa

        ' DatiColonneGriglia fills the column descriptors from the grid; the loop below then
        ' overwrites their widths.
        VbStampaFunzioni.DatiColonneGriglia(DatiStampaColonne, DatiGriglia, 0, YStampate, False)

        Dim Cont1 As Integer
        Dim Cont2 As Integer

        For Cont1 = 0 To DatiStampaColonne.Count - 1
            ' The width is written to the slot whose position equals the descriptor's
            ' IndiceColonna, not to slot Cont1, so the fixed widths follow the grid's column
            ' index. Example: a descriptor with IndiceColonna 6 sets
            ' DatiStampaColonne(6).Larghezza to TrasformainCentPollici(20); any index not listed
            ' gets 18.
            Cont2 = DatiStampaColonne(Cont1).IndiceColonna

            Select Case Cont2
                Case 1
                    DatiStampaColonne(Cont2).Larghezza = VBGenerali.TrasformainCentPollici(18)
                Case 2, 3, 4, 5
                    DatiStampaColonne(Cont2).Larghezza = VBGenerali.TrasformainCentPollici(7)
                Case 6
                    DatiStampaColonne(Cont2).Larghezza = VBGenerali.TrasformainCentPollici(20)
                Case 22
                    DatiStampaColonne(Cont2).Larghezza = VBGenerali.TrasformainCentPollici(45)
                Case Else
                    DatiStampaColonne(Cont2).Larghezza = VBGenerali.TrasformainCentPollici(18)
            End Select

        Next
        Dim EffettivoX, EffettivaY, EffettivaLarghezza As Integer
        Dim PosX(TotaleColonne) As Integer
        Dim PosY(TotaleColonne) As Integer
        Dim DatiStampaRighe(TotaleColonne) As VbStampaFunzioni.TipoDatiStampa

        EffettivoX = PosizioneIniziale
        PosX(1) = VBGenerali.TrasformainCentPollici((10))

        ' Each position is the previous one plus the previous column's width, e.g. PosX(2) =
        ' TrasformainCentPollici(10) + DatiStampaColonne(1).Larghezza.
        For Cont1 = 2 To TotaleColonne - 1
            PosX(Cont1) = PosX(Cont1 - 1) + DatiStampaColonne(Cont1 - 1).Larghezza
        Next

        RigaCorrente = 1

        EffettivaY = PuntoAltoAreaStampa.Y + VBGenerali.TrasformainCentPollici((50))
        ' One heading entry per column, starting at column 0, with a row height ratio of 2; a
        ' column that throws is reported and the loop moves on.
        For Cont1 = 0 To TotaleColonne - 1

            Try
                Dim NomeCampo As String = DatiStampaColonne(Cont1).Nome
                Dim TestoIntestazione As String = DatiStampaColonne(Cont1).Testo
                Dim LarghezzaColonna As Integer = DatiStampaColonne(Cont1).Larghezza

                DatiStampa.Add(New ClsTipoDatiStampa With {
                        .Nome = NomeCampo,
                        .Testo = TestoIntestazione,
                        .Font = Font8,
                        .Coloretesto = Brushes.Black,
                        .PennaRettangolo = PennaCor,
                        .PennaTesto = PennaCor,
                        .ColoreRettangolo = Brushes.Black,
                        .ColoraRettangolo = False,
                        .DisegnaRettangolo = True,
                        .RapportoAltezzaRiga = 2,
                        .Larghezza = LarghezzaColonna})

            Catch ex As Exception
                VBGenerali.MostraErrore(ex, ex.StackTrace.ToString, "")
            End Try

        Next
        EffettivaY = EffettivaY + (Altezza9 * 2.5)

        RigaCorrente = RigaCorrente + 1
        Try
            ' Data cells are read from column 1 onward and hidden cells are skipped, so a row can
            ' contribute fewer entries than there are headings, and later cells move forward in
            ' the list.
            For Each DataGridViewRow1 As DataGridViewRow In DatiGriglia.Rows

                For ColonnaCorrente = 1 To TotaleColonne - 1
                    Dim cell As DataGridViewCell = DataGridViewRow1.Cells(ColonnaCorrente)
                    If cell.Visible Then

                        Try
                            ' Nome is the column index as text and the width comes from the slot
                            ' set by the IndiceColonna loop. If FormattedValue is Nothing,
                            ' ToString throws and the empty Catch drops only that cell.
                            DatiStampa.Add(New ClsTipoDatiStampa With {
                            .Nome = ColonnaCorrente.ToString,
                            .Testo = cell.FormattedValue.ToString(),
                            .Font = Font8,
                            .Coloretesto = Brushes.Black,
                            .PennaRettangolo = PennaCor,
                            .PennaTesto = PennaCor,
                            .ColoreRettangolo = Brushes.Black,
                            .ColoraRettangolo = False,
                            .DisegnaRettangolo = True,
                            .RapportoAltezzaRiga = 1.2,
                            .Larghezza = DatiStampaColonne(ColonnaCorrente).Larghezza,
                            .LarghezzaF = DatiStampaColonne(ColonnaCorrente).Larghezza})

                        Catch ex As Exception

                        End Try

                    End If

                Next
                RigaCorrente = RigaCorrente + 1
                EffettivaY = EffettivaY + (Altezza9 * 1.2)
            Next

        Catch ex As Exception
            ' A failure while walking the rows ends the method with False; entries already
            ' appended stay in DatiStampa.
            VBGenerali.MostraErrore(ex, "", "")
            Return False
        End Try
        Return True
    End Function


    ''' <summary>
    ''' Lays out the "Emolumenti dirigenti" table. Column headings are drawn straight onto the page
    ''' with StampaTestoCor, and DatiStampa, resized here, gets one descriptor per data cell taken
    ''' from the grid's bound DataTable. Returns False when the label, name and width arrays differ
    ''' in length, or when walking the rows fails.
    ''' </summary>
    Friend Function EldazaStampaCorpo_EmolumentiDirigente(ByRef DatiStampa(,) As VbStampaFunzioni.TipoDatiStampa,
                                                       ByVal DatiGriglia As DataGridView,
                                                       ByRef IndiceCor As Integer,
                                                       ByVal e As PrintPageEventArgs) As Boolean

        ' NomeColonneTestoInt holds the printed heading labels and NomeColonneTesto the field
        ' names; the heading loop reads both by position.
        Dim NomeColonneTestoInt() As String = {"Anno", "Mese", "Stipendio Base", "Vacanza Contrattuale",
                                               "Totale Base", "Contingenza", "Retribuzione Posizione Fissa",
                                               "Retribuzione Posizione Variabile", "RetribuzioneRisultato",
                                               "AdPersonam"}
        Dim NomeColonneTesto() As String = {"Anno", "NumeroMese", "StipendioBase", "Vacanza",
                                           "TotaleBase", "Contingenza", "RetribuzionePosizione_Fissa",
                                           "RetribuzionePosizione_Variabile", "RetribuzioneRisultato",
                                           "AdPersonam", "AltreVoci_Stipendio", "Totale_AltriCompensi", "CompensiAccessori", "CompensiAccessori_Altri",
                                           "AltreVoci_Stipendio", "Totale_AltriCompensi", "Totale_CompensiAccessori", "Totale_Complessivo",
                                           "CodiceValuta"}

        Dim LarghezzaColonne() As Integer = {10, 10, 50, 40, 50, 40, 40, 40, 40, 40, 40, 40, 40, 40, 40, 40, 40, 40, 40, 40, 40, 40, 40, 40}


        ' The three arrays must have the same length; otherwise a message box is shown and the
        ' method returns False before anything is drawn or allocated.
        If NomeColonneTestoInt.Count <> NomeColonneTesto.Count Or NomeColonneTestoInt.Count <> LarghezzaColonne.Count Then
            MsgBox("Errore: nomero intestazione colonna e numero nome colonna non corrispondono",
                    vbCritical, "Attensione")
            Return False
        End If

        Dim ColonneStamp As Integer = NomeColonneTestoInt.Count
        Dim AltezzaRiga As Integer = Altezza8
        Dim LimiteAreaStampa As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
        Dim PuntoAltoAreaStampa As Point = New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)
        Dim PuntoBasssoAreeStampa As Integer = VbStampaFunzioni.FoglioStampa.PosiXFIn
        Dim PuntoBassoUsatoPagina As Integer = VbStampaFunzioni.FoglioStampa.PosiYFin


        Dim PosizioneIniziale As Integer
        Dim PosizioneFinale As Integer
        Dim PosizioneY As Integer
        Dim NumeroColonneGruppo As Integer

        PosizioneIniziale = PuntoAltoAreaStampa.X

        ' One more than the row count, because data rows are written from index 2: with n rows the
        ' last lands at n + 1, the upper bound passed to ReDim below. Example: 5 rows fill indexes
        ' 2 to 6.
        Dim LarghezzaPaginaStampae As Integer = DatiGriglia.Rows.Count + 1
        Dim DatiStampaColonne(ColonneStamp) As VbStampaFunzioni.TipoDatiStampa
        Dim PosX(ColonneStamp) As Integer
        Dim Larghezza(ColonneStamp) As Integer

        ' ReDim without Preserve discards whatever the caller's array held and replaces it with
        ' default elements sized ColonneStamp + 1 by LarghezzaPaginaStampae + 1.
        ReDim DatiStampa(ColonneStamp, LarghezzaPaginaStampae)


        Dim RigaStamp As Integer = 1

        Dim EffettivaY As Integer = -12000


        EffettivaY = EffettivaY + AltezzaRiga * 2

        Dim Altezza As Integer = 1

        Dim DatiStampaComp As String

        DatiStampaComp = "Emolumenti dirigenti"

        Dim DatiStampaTitolo As VbStampaFunzioni.TipoDatiStampa

        ' The title descriptor gets a fixed width of TrasformainCentPollici(100), starts 10 units
        ' right of the area's left edge and uses the EffettivaY computed just above.
        With DatiStampaTitolo
            .Nome = "Testo"
            .Testo = DatiStampaComp
            .Font = Font9B
            .Coloretesto = Brushes.Black
            .PennaRettangolo = PennaCor    'Penna
            .PennaTesto = PennaCor         'Penna
            .RapportoAltezzaRiga = Altezza
            .Larghezza = VBGenerali.TrasformainCentPollici((100))
            .LarghezzaF = VBGenerali.TrasformainCentPollici((100))
            .Altezza = Altezza9
            .AltezzaF = Altezza9
            .AllineamentoF = StringAlignment.Near
            .PosiX = PosizioneIniziale + 10
            .PosiY = EffettivaY
        End With

        ' Only the first eight columns get a width and every later slot keeps 0. Those columns add
        ' nothing to the total, and from column 9 on they all share X = PosX(8) + Larghezza(8).
        Larghezza(1) = VBGenerali.TrasformainCentPollici((20))
        Larghezza(2) = VBGenerali.TrasformainCentPollici((48))
        Larghezza(3) = VBGenerali.TrasformainCentPollici((12))
        Larghezza(4) = VBGenerali.TrasformainCentPollici((12))
        Larghezza(5) = VBGenerali.TrasformainCentPollici((10))
        Larghezza(6) = VBGenerali.TrasformainCentPollici((10))
        Larghezza(7) = VBGenerali.TrasformainCentPollici((10))
        Larghezza(8) = VBGenerali.TrasformainCentPollici((10))

        Dim Cont1 As Integer

        NumeroColonneGruppo = 0
        For Cont1 = 1 To ColonneStamp
            NumeroColonneGruppo = NumeroColonneGruppo + Larghezza(Cont1)
        Next

        ' Centres the column block by putting half the unused width on the left. The Double
        ' quotient is rounded to Integer on assignment with banker's rounding: an area of 800 and
        ' a total of 501 give 149.5, stored as 150.
        PosX(1) = (LimiteAreaStampa - NumeroColonneGruppo) / 2

        ' A block wider than the area is clamped to start at the area's left edge.
        If PosX(1) < PosizioneIniziale Then PosX(1) = PosizioneIniziale

        For Cont1 = 2 To ColonneStamp
            PosX(Cont1) = PosX(Cont1 - 1) + Larghezza(Cont1 - 1)
        Next

        Dim RigaCorrente As Integer = 0
        RigaCorrente = RigaCorrente + 1
        ' The heading Y is a fixed offset below the top of the area and replaces the Y used for
        ' the title.
        EffettivaY = PuntoAltoAreaStampa.Y + VBGenerali.TrasformainCentPollici((70))

        Dim DatiStampaRighe As VbStampaFunzioni.TipoDatiStampa

        ' Headings cover columns 1 to ColonneStamp - 1, pairing column k with array entry k - 1.
        ' Each heading is drawn at once on the page of e rather than stored in DatiStampa.
        For Cont1 = 1 To ColonneStamp - 1
            DatiStampaColonne(Cont1).Nome = NomeColonneTesto(Cont1 - 1)
            DatiStampaColonne(Cont1).Testo = NomeColonneTestoInt(Cont1 - 1)
            DatiStampaColonne(Cont1).Larghezza = Larghezza(Cont1)
            With DatiStampaRighe
                .Nome = DatiStampaColonne(Cont1).Nome
                .Testo = DatiStampaColonne(Cont1).Testo

                .Font = Font9
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor    'Penna
                .PennaTesto = PennaCor      'Penna

                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True

                .RapportoAltezzaRiga = 2
                .Larghezza = DatiStampaColonne(Cont1).Larghezza
                .LarghezzaF = DatiStampaColonne(Cont1).Larghezza
                .AllineamentoF = StringAlignment.Center

                .PosiX = PosX(Cont1)
                .PosiY = EffettivaY
            End With

            VbStampaFunzioni.StampaTestoCor(DatiStampaRighe, e)
        Next

        ' Integer assignment rounds AltezzaRiga * 2.5: a row height of 15 gives 37.5, stored as
        ' 38.
        EffettivaY = EffettivaY + (AltezzaRiga * 2.5)

        RigaCorrente = RigaCorrente + 1
        ' Data rows use a ratio of 2, so each row advances EffettivaY by AltezzaRiga * 2.
        Altezza = 2
        Dim TestoColonna As String
        Dim TestoDataColonna As Date

        Dim Altezza1 As Integer
        Dim TestoColonnaT As Integer
        Dim TestoColonnaDbl As Double

        Dim TestoColonnaBol As Boolean
        Dim SizeF1 As SizeF
        Dim SizeF2 As SizeF
        Dim PosXX As Integer
        Dim dgvc As DataGridViewCell
        Dim AllineaTesto As StringAlignment
        ' TryCast yields Nothing when the grid is not bound directly to a DataTable; DXX.Rows then
        ' throws, the outer Catch reports it and the method returns False.
        Dim DXX As DataTable = TryCast(DatiGriglia.DataSource, DataTable)
        Dim CampoDbl As Double

        Try
            For Each DataGridViewRow1 As DataRow In DXX.Rows

                Try
                    ' Columns 1 to 8 take text from named fields; for higher columns the Select
                    ' matches nothing and only the layout fields are set. A DBNull field makes
                    ' CStr or CDate throw, which is reported with its column and row and leaves
                    ' that cell's layout unset.
                    For ColonnaCorrente As Integer = 1 To ColonneStamp

                        AllineaTesto = StringAlignment.Center

                        Try

                            Select Case ColonnaCorrente
                                Case 1
                                    ' The date is rendered in the current culture's short date
                                    ' format.
                                    TestoDataColonna = CDate(DataGridViewRow1.Item("DataCorrente"))
                                    DatiStampa(1, RigaCorrente).Testo = TestoDataColonna.ToShortDateString
                                Case 2
                                    DatiStampa(2, RigaCorrente).Testo = CStr(DataGridViewRow1.Item("C_NomeMotivazione"))
                                    ' The reason column is the only left-aligned one; AllineaTesto
                                    ' is reset to Center at the start of each column.
                                    AllineaTesto = StringAlignment.Near
                                Case 3
                                    DatiStampa(3, RigaCorrente).Testo = CStr(DataGridViewRow1.Item("NomeClasseStip"))
                                Case 4
                                    DatiStampa(4, RigaCorrente).Testo = CStr(DataGridViewRow1.Item("ScattoStip"))
                                Case 5
                                    DatiStampa(5, RigaCorrente).Testo = CStr(DataGridViewRow1.Item("AnniGiuridici"))
                                Case 6
                                    DatiStampa(6, RigaCorrente).Testo = CStr(DataGridViewRow1.Item("MesiGiuridici"))
                                Case 7
                                    DatiStampa(7, RigaCorrente).Testo = CStr(DataGridViewRow1.Item("AnniEconomici"))
                                Case 8
                                    DatiStampa(8, RigaCorrente).Testo = CStr(DataGridViewRow1.Item("MesiEconomici"))
                            End Select

                            ' The array element is changed in place. Nome receives
                            ' LarghezzaPaginaStampae as text, not a column name, and Altezza and
                            ' AltezzaF are AltezzaRiga * 2 for data rows.
                            With DatiStampa(ColonnaCorrente, RigaCorrente)
                                .Nome = LarghezzaPaginaStampae.ToString
                                .Font = Font9
                                .Coloretesto = Brushes.Black
                                .PennaRettangolo = PennaCor    'Penna
                                .PennaTesto = PennaCor      'Penna

                                .ColoreRettangolo = Brushes.Black
                                .ColoraRettangolo = False
                                .DisegnaRettangolo = True

                                .RapportoAltezzaRiga = Altezza
                                .Altezza = AltezzaRiga * Altezza
                                .AltezzaF = AltezzaRiga * Altezza

                                .Larghezza = Larghezza(ColonnaCorrente)
                                .LarghezzaF = Larghezza(ColonnaCorrente)

                                .AllineamentoF = AllineaTesto

                                .PosiX = PosX(ColonnaCorrente)
                                .PosiY = EffettivaY
                            End With

                        Catch ex As Exception
                            VBGenerali.MostraErrore(ex, "Colonne" & ColonnaCorrente & " Riga " & RigaCorrente, "")
                        End Try

                    Next
                    ' RigaCorrente advances even when some cells of the row failed, so a bad cell
                    ' leaves a gap instead of shifting later rows up.
                    RigaCorrente = RigaCorrente + 1

                    EffettivaY = EffettivaY + (AltezzaRiga * Altezza)

                Catch ex As Exception
                    ' An error outside a single cell is reported and the next DataRow is
                    ' processed.
                    VBGenerali.MostraErrore(ex, "Righe", "")
                End Try
            Next

        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "", "")
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Fills a matrix the caller allocated with one page of the dirigente table: six column
    ''' headings, then six cells per DataRow, starting at YIN and stopping once a row ends below
    ''' YFIN. IndiceCor returns how many DataRows were visited. The return is False only if the row
    ''' loop fails.
    ''' </summary>
    Friend Function EldazaStampaCorpoEmolumentiDirigente_StampaPagina(ByRef DatiStampa(,) As ClsTipoDatiStampa,
                                                       ByVal TabellaDati As DataTable,
                                                       ByRef IndiceCor As Integer,
                                                       ByRef YIN As Integer,
                                                       ByVal YFIN As Integer,
                                                       ByVal e As PrintPageEventArgs) As Boolean
        Dim AltezzaRiga As Integer = Altezza8
        Dim LimiteAreaStampa As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
        Dim PuntoAltoAreaStampa As Point = New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)
        Dim PuntoBasssoAreeStampa As Integer = VbStampaFunzioni.FoglioStampa.PosiXFIn
        Dim PuntoBassoUsatoPagina As Integer = VbStampaFunzioni.FoglioStampa.PosiYFin

        Dim PosizioneX1 As Integer = PuntoAltoAreaStampa.X

        Dim PosizioneX2 As Integer
        Dim PosizioneX3 As Integer
        Dim PosizioneX4 As Integer
        Dim PosizioneX5 As Integer
        Dim PosizioneX6 As Integer


        PosizioneX2 = PosizioneX1 + VBGenerali.TrasformainCentPollici(15)
        PosizioneX3 = PosizioneX1 + VBGenerali.TrasformainCentPollici(105)
        PosizioneX4 = PosizioneX1 + VBGenerali.TrasformainCentPollici(135)
        PosizioneX5 = PosizioneX1 + VBGenerali.TrasformainCentPollici(145)
        PosizioneX6 = PosizioneX1 + VBGenerali.TrasformainCentPollici(155)

        Dim NumeroColonne As Integer = 6

        ' Both name arrays are used from index 1. Here NomeColonneTesto holds the printed labels
        ' and NomeColonneTestoInt the DataTable field names, the reverse of the previous method,
        ' and only entries 1 to 6 are read.
        Dim NomeColonneTestoInt(19) As String

        Dim NomeColonneTesto(10) As String

        Dim DatiStampaColonne(NumeroColonne) As VbStampaFunzioni.TipoDatiStampa

        Dim PosX(NumeroColonne) As Integer
        Dim LarghezzaColonne(NumeroColonne) As Integer


        'Intestazione
        NomeColonneTesto(1) = "Anno"
        NomeColonneTesto(2) = "Mese"
        NomeColonneTesto(3) = "Stipendio Base"
        NomeColonneTesto(4) = "Vacanza Cotrattuale"
        NomeColonneTesto(5) = "Totale Base"
        NomeColonneTesto(6) = "Contingenza"
        NomeColonneTesto(7) = "Retribuzione Posizione Fissa"
        NomeColonneTesto(8) = "Retribuzione Posizione Variabile"
        NomeColonneTesto(9) = "RetribuzioneRisultato"
        NomeColonneTesto(10) = "AdPersonam"

        'Nomi colonne tabeella dati
        NomeColonneTestoInt(1) = "Anno"
        NomeColonneTestoInt(2) = "NumeroMese"
        NomeColonneTestoInt(3) = "StipendioBase"
        NomeColonneTestoInt(4) = "Vacanza"
        NomeColonneTestoInt(5) = "TotaleBase"
        NomeColonneTestoInt(6) = "Contingenza"
        NomeColonneTestoInt(7) = "RetribuzionePosizione_Fissa"
        NomeColonneTestoInt(8) = "RetribuzionePosizione_Variabile"
        NomeColonneTestoInt(9) = "RetribuzioneRisultato"
        NomeColonneTestoInt(10) = "AdPersonam"
        NomeColonneTestoInt(11) = "AltreVoci_Stipendio"
        NomeColonneTestoInt(12) = "Totale_AltriCompensi"
        NomeColonneTestoInt(13) = "CompensiAccessori"
        NomeColonneTestoInt(14) = "CompensiAccessori_Altri"
        NomeColonneTestoInt(15) = "AltreVoci_Stipendio"
        NomeColonneTestoInt(16) = "Totale_AltriCompensi"
        NomeColonneTestoInt(17) = "Totale_CompensiAccessori"
        NomeColonneTestoInt(18) = "Totale_Complessivo"
        NomeColonneTestoInt(19) = "CodiceValuta"

        LarghezzaColonne(1) = VBGenerali.TrasformainCentPollici((25))
        LarghezzaColonne(2) = VBGenerali.TrasformainCentPollici((15))
        LarghezzaColonne(3) = VBGenerali.TrasformainCentPollici((15))
        LarghezzaColonne(4) = VBGenerali.TrasformainCentPollici((10))
        LarghezzaColonne(5) = VBGenerali.TrasformainCentPollici((10))
        LarghezzaColonne(6) = VBGenerali.TrasformainCentPollici((45))

        Dim Cont1 As Integer

        ' TotLarg is the sum of the six converted widths, used to centre the table.
        Dim TotLarg As Integer = 0
        For Cont1 = 1 To NumeroColonne
            TotLarg = TotLarg + LarghezzaColonne(Cont1)
        Next

        ' Same centring and banker's rounding as in the previous method, but a block wider than
        ' the area is clamped to 0 rather than to the area's left edge.
        PosX(1) = (LimiteAreaStampa - TotLarg) / 2

        If PosX(1) < 0 Then PosX(1) = 0

        For Cont1 = 2 To NumeroColonne
            PosX(Cont1) = PosX(Cont1 - 1) + LarghezzaColonne(Cont1 - 1)
        Next

        Dim RigaStamp As Integer = 1


        ' The heading row sits one row height below YIN.
        Dim EffettivaY As Integer = YIN + AltezzaRiga

        Dim Altezza As Integer = 2

        'Intestazione Gruppo

        For Cont1 = 1 To NumeroColonne
            ' RigaStamp is incremented inside this loop, so heading k is written to DatiStampa(k,
            ' k), and all six headings share one PosiY. After the loop and the extra step below,
            ' data rows start at index 8. This loop is outside the Try, so an array too small for
            ' these indexes raises the error to the caller.
            With DatiStampa(Cont1, RigaStamp)
                .Nome = "Nome"
                .Testo = NomeColonneTesto(Cont1)

                .Font = Font8
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor 'Penna
                .PennaTesto = PennaCor      'Penna

                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True

                .RapportoAltezzaRiga = Altezza
                .Larghezza = LarghezzaColonne(Cont1)
                .LarghezzaF = LarghezzaColonne(Cont1)
                .AllineamentoF = StringAlignment.Center

                .PosiX = PosX(Cont1)
                .PosiY = EffettivaY
            End With
            RigaStamp = RigaStamp + 1
        Next

        ' The headings take two row heights, so the first data row sits at YIN + 3 × AltezzaRiga.
        EffettivaY = EffettivaY + (AltezzaRiga * Altezza)

        RigaStamp = RigaStamp + 1


        'Campi della pagina
        Dim TestoColonna As String
        Dim AltezzaF As Integer
        Dim TestoColonnaT As Integer
        Dim TestoColonnaDbl As Double

        Dim TestoColonnaBol As Boolean

        Dim SizeF1 As SizeF
        Dim SizeF2 As SizeF

        Dim PosXX As Integer
        Dim dgvc As DataGridViewCell

        Dim AllineaTesto As StringAlignment
        Dim CampoDbl As Double

        ' IndiceCor is reset, then counted per DataRow, including the row whose bottom crosses
        ' YFIN. Each call walks TabellaDati from its first row.
        IndiceCor = 0

        Try

            AllineaTesto = StringAlignment.Center


            For Each DataGridViewRow1 As DataRow In TabellaDati.Rows
                IndiceCor = IndiceCor + 1

                For ColonnaCorrente As Integer = 1 To NumeroColonne

                    Try
                        ' Each column reads the field named at the same index of
                        ' NomeColonneTestoInt; columns 1 to 5 are centred and column 6
                        ' left-aligned. Column 1 relies on implicit conversion of the field to
                        ' String.
                        Select Case ColonnaCorrente
                            Case 1
                                DatiStampa(ColonnaCorrente, RigaStamp).Testo = DataGridViewRow1.Item(NomeColonneTestoInt(ColonnaCorrente))

                                AllineaTesto = StringAlignment.Center
                            Case 2
                                DatiStampa(ColonnaCorrente, RigaStamp).Testo = CStr(DataGridViewRow1.Item(NomeColonneTestoInt(ColonnaCorrente)))
                                AllineaTesto = StringAlignment.Center

                            Case 3
                                DatiStampa(ColonnaCorrente, RigaStamp).Testo = CStr(DataGridViewRow1.Item(NomeColonneTestoInt(ColonnaCorrente)))
                                AllineaTesto = StringAlignment.Center

                            Case 4
                                ' If CStr throws, for example on DBNull, the empty catch swallows
                                ' it. That cell then gets neither text nor the layout fields
                                ' below.
                                DatiStampa(ColonnaCorrente, RigaStamp).Testo = CStr(DataGridViewRow1.Item(NomeColonneTestoInt(ColonnaCorrente)))


                                AllineaTesto = StringAlignment.Center

                            Case 5
                                DatiStampa(ColonnaCorrente, RigaStamp).Testo = CStr(DataGridViewRow1.Item(NomeColonneTestoInt(ColonnaCorrente)))


                                AllineaTesto = StringAlignment.Center

                            Case 6
                                DatiStampa(ColonnaCorrente, RigaStamp).Testo = CStr(DataGridViewRow1.Item(NomeColonneTestoInt(ColonnaCorrente)))
                                AllineaTesto = StringAlignment.Near

                        End Select

                        ' Nome takes the printed label; data cells use height ratio 1, half the
                        ' ratio of the headings.
                        With DatiStampa(ColonnaCorrente, RigaStamp)
                            .Nome = NomeColonneTesto(ColonnaCorrente)
                            .Font = Font8
                            .Coloretesto = Brushes.Black
                            .PennaRettangolo = PennaCor 'Penna
                            .PennaTesto = PennaCor      'Penna

                            .ColoreRettangolo = Brushes.Black
                            .ColoraRettangolo = False
                            .DisegnaRettangolo = True

                            .RapportoAltezzaRiga = 1
                            .Larghezza = LarghezzaColonne(ColonnaCorrente)
                            .LarghezzaF = LarghezzaColonne(ColonnaCorrente)
                            .AllineamentoF = AllineaTesto

                            .PosiX = PosX(ColonnaCorrente)
                            .PosiY = EffettivaY
                        End With

                    Catch ex As Exception

                    End Try


                Next


                RigaStamp = RigaStamp + 1

                EffettivaY = EffettivaY + AltezzaRiga

                ' The row is stored before this check, so the row that crosses YFIN is kept.
                ' Example: YIN 100, AltezzaRiga 20, YFIN 200 puts the headings at 120 and rows at
                ' 160, 180 and 200; after the third, EffettivaY is 220, the loop exits with
                ' IndiceCor 3, and rows sit at RigaStamp 8 to 10.
                If EffettivaY > YFIN Then
                    Exit For
                End If
            Next

        Catch ex As Exception
            ' Errors that reach here are reported and the method returns False; cells already
            ' filled stay in DatiStampa.
            VBGenerali.MostraErrore(ex, "", "")
            Return False
        End Try

        Return True

    End Function
End Class
