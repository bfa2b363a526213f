Imports Pensioni_2024.ModuloGestionePDF
Imports Pensioni_2024.VBClassiStampa
Imports Pensioni_2024.VbStampaFunzioni
Imports Pensioni_2024.VBGenerali
Imports CNDAOLibrary
Imports CNAccessoDati

Imports System.Windows.Forms
Imports System.Drawing.Font
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports System.Drawing.Text

Partial Public Class ClsStampaCorpoReporter

    ''' <summary>
    ''' Fills entries of L_DatiStampa with the pay-statement headings, boxes and values read from
    ''' the first row of TabellaStipendioMensile. Returns True when done and False when an error was
    ''' reported; entries placed before the error keep their values.
    ''' </summary>
    Friend Function StampaCorpoStipendioMensile_StampaPagina(ByRef L_DatiStampa() As VBClassiStampa.StrTipoDatiStampa,
                                            ByVal TabellaStipendioMensile As DataTable,
                                            ByRef IndiceCor As Integer,
                                            ByRef YIN As Integer, ByVal YFIN As Integer) As Boolean
        Try


            Dim LenY As Integer
            Dim LenX As Integer

            Dim YY As Integer
            Dim DimCor As Integer
            Dim DimColImporti As Integer
            Dim PuntoIN As Point


            LenY = Altezza10

            LenX = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
            PuntoIN = New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)
            Dim XFin As Integer = VbStampaFunzioni.FoglioStampa.PosiXFIn
            Dim YFinFoglio As Integer = VbStampaFunzioni.FoglioStampa.PosiYFin

            Dim DimcolCompetenze, DimColRitenute, DimColImportiBis As Integer
            DimColImporti = VBGenerali.TrasformainCentPollici(35)
            DimColRitenute = VBGenerali.TrasformainCentPollici(35)
            DimColImportiBis = VBGenerali.TrasformainCentPollici(35)
            ' The description column takes whatever width the three 35-unit amount columns leave.
            ' With LenX = 700 and each column converting to 100, DimCor = 400. The columns then
            ' start at X, X + 400, X + 500 and X + 600, reaching the right edge at X + 700.
            DimCor = LenX - (DimColImporti + DimColImportiBis + DimColRitenute)
            Dim ColCampo As Integer = PuntoIN.X
            Dim ColImporti As Integer = ColCampo
            ' ColImporti is the left edge, the same as ColCampo. Descriptions are placed there,
            ' and item amounts at ColImportiBis.
            Dim ColImportiBis As Integer = ColCampo + DimCor
            Dim ColCompetenze As Integer = ColCampo + DimCor + DimColImporti
            Dim ColRitenute As Integer = ColCampo + DimCor + DimColImporti + DimColImporti


            Dim NumerodiCampi As Integer
            NumerodiCampi = 14

            ' VB arrays run from 0 to NumerodiCampi, giving 15 slots. The loops use indices 1 to 9
            ' only, so NumerodiCampi must stay at least 9.
            Dim NomeCampo(NumerodiCampi) As String
            Dim NomeLabel(NumerodiCampi) As String
            Dim TipoDati(NumerodiCampi) As VbStampaFunzioni.TipoDatiStampa
            Dim LargColonna(NumerodiCampi) As Integer
            Dim LargTitolo(NumerodiCampi) As Integer

            Dim MatriceCampi(10, 10) As VbStampaFunzioni.TipoDatiStampa 'Max 10 per 10 matrice Tabellare

            Dim YSTIPENDIO, YPASSODRIGORE As Integer

            YPASSODRIGORE = Altezza10

            ' Block origins are counted in rows of Altezza10 below YIN and must stay in step with
            ' the box heights set further down. With Altezza10 = 40 and YIN = 100, YSTIPENDIO =
            ' 220, YBusta = 780 and YF24 = 1340. The first salary item then lands at 260, inside
            ' the salary box running from 240 to 640.
            YSTIPENDIO = YIN + YPASSODRIGORE * 3
            Dim YBusta As Integer = YSTIPENDIO + YPASSODRIGORE * 14
            Dim YF24 As Integer = YBusta + YPASSODRIGORE * 14

            ' This is Nothing when the table has no rows. The first field read then throws, the
            ' outer Catch reports it, and the function returns False with the headings and boxes
            ' already set.
            Dim StipendioMensile01 As DataRow = TabellaStipendioMensile.AsEnumerable.ElementAtOrDefault(0)


            '*******************************************
            Dim Indice As Integer
            '************************************************************************C O M U N E***************************************************

            'Valorizzo l'intestazione del blocco
            For Indice = 1 To L_DatiStampa.Count - 1 'riga campi editabili
                Try

                    With L_DatiStampa(Indice)
                        .Aggiornavalori()
                        .TipoDati = "T"
                        .Nome = "Nome"
                        .Testo = ""
                        .Font = Font10I
                        .Coloretesto = Brushes.Black
                        .PennaRettangolo = PennaCor
                        .PennaTesto = PennaCor
                        .ColoreRettangolo = Brushes.Black
                        .ColoraRettangolo = False
                        .DisegnaRettangolo = False
                        .RapportoAltezzaRiga = 1.0
                        .AllineamentoOrizzontale = "C"
                        .AllineamentoVerticale = "C"
                        .Altezza = LenY
                        .Larghezza = DimCor
                    End With
                Catch ex As Exception
                    VBGenerali.MostraErrore(ex, "RigaStampa", "")
                End Try
            Next

            ' Entries are used in a fixed sequence from index 1, matching the reset loop. The
            ' fixed layout fills 1 to 27, then the three item loops take pairs 28 to 45, 46 to 53
            ' and 54 to 67, so L_DatiStampa needs at least 68 elements. With too few, the fixed
            ' part fails and the method returns False. Inside the item loops the inner Try
            ' passes the error on, so the method also returns False, except in the reduction
            ' loop: there it swallows it, as an empty reduction slot holds nulls.
            Dim Rigacor As Integer = 1
            Dim YCor As Double
            '********************************************************************************************************************************************
            '******************************************************Corpo Stipendio mensile
            '********************************************************************************************************************************************
            'Stampante le intestazioni di colonna
            Dim NumDecimali As Integer
            ' LenY is still one row here, so the headings start half a row below YIN. The division
            ' yields a Double, which is why YCor is a Double.
            YCor = YIN + LenY / 2
            ' Headings are 3 rows high. Totali fills the top half over the last two columns, and
            ' Competenze and Ritenute fill the bottom half.
            LenY = 3 * Altezza10
            With L_DatiStampa(Rigacor)
                .Nome = "NN" + Rigacor.ToString
                .Testo = "Descrizione"
                .PosiX = ColImporti
                .PosiY = YCor
                .DisegnaRettangolo = True
                .Larghezza = DimCor
                .Altezza = LenY

            End With
            Rigacor += 1
            With L_DatiStampa(Rigacor)
                .Nome = "NN" + Rigacor.ToString
                .Testo = "Importi"
                .PosiX = ColImportiBis
                .PosiY = YCor
                .DisegnaRettangolo = True
                .Larghezza = DimColImporti
                .Altezza = LenY
            End With
            Rigacor += 1
            With L_DatiStampa(Rigacor)
                .Nome = "NN" + Rigacor.ToString
                .Testo = "Totali"
                .PosiX = ColCompetenze
                .PosiY = YCor
                .Altezza = LenY / 2
                .DisegnaRettangolo = True
                .Larghezza = DimColImporti * 2
            End With
            Rigacor += 1
            With L_DatiStampa(Rigacor)
                .Nome = "NN" + Rigacor.ToString
                .Testo = "Competenze"
                .PosiX = ColCompetenze
                .PosiY = YCor + LenY / 2
                .DisegnaRettangolo = True
                .Larghezza = DimColRitenute
                .Altezza = LenY / 2
            End With
            Rigacor += 1
            With L_DatiStampa(Rigacor)
                .Nome = "NN" + Rigacor.ToString
                .Testo = "Ritenute"
                .PosiX = ColRitenute
                .PosiY = YCor + LenY / 2
                .DisegnaRettangolo = True
                .Larghezza = DimColRitenute
                .Altezza = LenY / 2
            End With


            Rigacor += 1

            YCor += LenY


            ' The nine salary items sit at rows 1 to 9 after YSTIPENDIO, which fall inside these
            ' 10 rows.
            LenY = 10 * Altezza10
            With L_DatiStampa(Rigacor)
                .TipoDati = "R"
                .Nome = "NN" + Rigacor.ToString
                .Testo = "aaaaa"
                .PosiX = ColImporti
                .PosiY = YCor
                .DisegnaRettangolo = True
                .Larghezza = DimCor
                .Altezza = LenY
            End With
            Rigacor += 1
            With L_DatiStampa(Rigacor)
                .TipoDati = "R"
                .Nome = "NN" + Rigacor.ToString
                .Testo = "bbb"
                .PosiX = ColImportiBis
                .PosiY = YCor
                .DisegnaRettangolo = True
                .Larghezza = DimColImporti
                .Altezza = LenY

            End With
            Rigacor += 1
            With L_DatiStampa(Rigacor)
                .TipoDati = "R"
                .Nome = "NN" + Rigacor.ToString
                .Testo = "ccc"
                .PosiX = ColCompetenze
                .PosiY = YCor
                .DisegnaRettangolo = True
                .Larghezza = DimColRitenute
                ' Extends 2 rows past the salary box so this column also encloses the Totale
                ' Emolumenti row, where the total amount is placed in the Competenze column.
                .Altezza = LenY + Altezza10 * 2
                .AllineamentoOrizzontale = "L"
                .AllineamentoVerticale = "B"
            End With
            Rigacor += 1
            With L_DatiStampa(Rigacor)
                .TipoDati = "R"
                .Nome = "NN" + Rigacor.ToString
                .Testo = "dd"
                .PosiX = ColRitenute
                .PosiY = YCor
                .DisegnaRettangolo = True
                .Larghezza = DimColImportiBis
                .Altezza = LenY + Altezza10 * 2
            End With

            Rigacor += 1

            YCor += LenY

            'Totale Emolumenti + Contributi
            With L_DatiStampa(Rigacor)
                .TipoDati = "T"
                .Nome = "NN" + Rigacor.ToString
                .Testo = "Totale Emolumenti"
                .PosiX = ColImporti
                .PosiY = YCor
                .DisegnaRettangolo = True
                ' Labels of the total lines span the description and Importi columns; their
                ' amounts go in the Competenze or Ritenute column.
                .Larghezza = DimCor + DimColImporti
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "L"
            End With
            Rigacor += 1
            Dim Valore As Decimal
            ' A DBNull in this column throws on conversion to Decimal, and the outer Catch returns
            ' False.
            Valore = StipendioMensile01("TotaleImpstipendio")
            With L_DatiStampa(Rigacor)

                .TipoDati = "T"
                .Nome = "NN" + Rigacor.ToString
                ' N2 follows the current culture: 1234.5 prints as "1,234.50" under en-US and
                ' "1.234,50" under it-IT.
                .Testo = Valore.ToString("N2")
                .PosiX = ColCompetenze
                .PosiY = YCor
                .Larghezza = DimColRitenute
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "L"
                .AllineamentoVerticale = "C"
            End With
            Rigacor += 1
            YCor += Altezza10 * 2

            'Totale Ritenute Contributive
            With L_DatiStampa(Rigacor)
                .TipoDati = "T"
                .Nome = "NN" + Rigacor.ToString
                .Testo = "Ritenute assistenziali e Previdenziali"
                .PosiX = ColImporti
                .PosiY = YCor
                .DisegnaRettangolo = True
                .Larghezza = DimCor + DimColImporti
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "C"
            End With
            Rigacor += 1

            ' These two columns run 14 rows, from the title row down through the Totale Ritenute
            ' previdenziali row, so that total sits inside the Ritenute column.
            LenY = 14 * Altezza10

            With L_DatiStampa(Rigacor)
                .TipoDati = "R"
                .Nome = "NN" + Rigacor.ToString
                .Testo = "eee"
                .PosiX = ColCompetenze
                .PosiY = YCor
                .DisegnaRettangolo = True
                .Larghezza = DimColRitenute
                .Altezza = LenY
                .AllineamentoOrizzontale = "L"
            End With
            Rigacor += 1

            With L_DatiStampa(Rigacor)
                .TipoDati = "R"
                .Nome = "NN" + Rigacor.ToString
                .Testo = "fffff"
                .PosiX = ColRitenute
                .PosiY = YCor
                .DisegnaRettangolo = True
                .Larghezza = DimColImportiBis
                .Altezza = LenY
                .AllineamentoOrizzontale = "L"
            End With
            Rigacor += 1
            ' 10 rows, starting 2 rows lower, under the title row, and ending exactly where the
            ' Totale Ritenute previdenziali row begins.
            LenY = LenY - Altezza10 * 4
            With L_DatiStampa(Rigacor)
                .TipoDati = "R"
                .Nome = "NN" + Rigacor.ToString
                .Testo = "gggg"
                .PosiX = ColImporti
                .PosiY = YCor + Altezza10 * 2
                .DisegnaRettangolo = True
                .Larghezza = DimCor
                .Altezza = LenY
                .AllineamentoOrizzontale = "V"
            End With
            Rigacor += 1
            With L_DatiStampa(Rigacor)
                .TipoDati = "R"
                .Nome = "NN" + Rigacor.ToString
                .Testo = "gggg  oooo"
                .PosiX = ColImportiBis
                .PosiY = YCor + Altezza10 * 2
                .DisegnaRettangolo = True
                .Larghezza = DimColImporti
                .Altezza = LenY
                .AllineamentoOrizzontale = "V"

            End With

            Rigacor += 1
            ' Moves to the bottom of the boxes just drawn: 2 title rows plus 10.
            YCor += LenY + Altezza10 * 2

            'Totale Ritenute previdenziali
            With L_DatiStampa(Rigacor)
                .TipoDati = "T"
                .Nome = "NN" + Rigacor.ToString
                .Testo = "Totale Ritenute previdenziali"
                .PosiX = ColImporti
                .PosiY = YCor
                .DisegnaRettangolo = True
                .Larghezza = DimCor + DimColImporti
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "L"
            End With
            Rigacor += 1
            Valore = StipendioMensile01("TotaleRitenute")
            With L_DatiStampa(Rigacor)
                .TipoDati = "T"
                .Nome = "NN" + Rigacor.ToString
                .Testo = Valore.ToString("N2")
                .PosiX = ColRitenute
                .PosiY = YCor
                .Larghezza = DimColImportiBis
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "L"
                .AllineamentoVerticale = "C"
            End With
            Rigacor += 1

            YCor += Altezza10 * 2
            'Totale Dettaglio Ritenute fiscali
            With L_DatiStampa(Rigacor)
                .TipoDati = "T"
                .Nome = "NN" + Rigacor.ToString
                .Testo = "Dettaglio Ritenute fiscali"
                .PosiX = ColImporti
                .PosiY = YCor
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 1.0 * 1
                .Larghezza = DimColImporti + DimCor
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "C"
            End With
            Rigacor += 1

            LenY = 12 * Altezza10
            With L_DatiStampa(Rigacor)
                .TipoDati = "R"
                .Nome = "NN" + Rigacor.ToString
                .Testo = "hhhhhh"
                .PosiX = ColImporti
                .PosiY = YCor + Altezza10 * 2
                .DisegnaRettangolo = True
                .Larghezza = DimCor
                .Altezza = LenY
                .AllineamentoOrizzontale = "V"

            End With
            Rigacor += 1
            With L_DatiStampa(Rigacor)
                .TipoDati = "R"
                .Nome = "NN" + Rigacor.ToString
                .Testo = "iiiiii"
                .PosiX = ColImportiBis
                .PosiY = YCor + Altezza10 * 2
                .DisegnaRettangolo = True
                .Larghezza = DimColImporti
                .Altezza = LenY
                .AllineamentoOrizzontale = "V"
            End With
            Rigacor += 1
            ' 16 rows from the Dettaglio title: 2 title rows, the 12-row detail box and the 2-row
            ' IRPEF line. This way the IRPEF amount falls inside the Ritenute column.
            LenY = 16 * Altezza10
            With L_DatiStampa(Rigacor)
                .TipoDati = "R"
                .Nome = "NN" + Rigacor.ToString
                .Testo = "llll"
                .PosiX = ColCompetenze
                .PosiY = YCor
                .DisegnaRettangolo = True
                .Larghezza = DimColRitenute
                .Altezza = LenY
                .AllineamentoOrizzontale = "L"

            End With
            Rigacor += 1
            With L_DatiStampa(Rigacor)
                .TipoDati = "R"
                .Nome = "NN" + Rigacor.ToString
                .Testo = "mmmmmmm"
                .PosiX = ColRitenute
                .PosiY = YCor
                .DisegnaRettangolo = True
                .Larghezza = DimColImportiBis
                .Altezza = LenY
                .AllineamentoOrizzontale = "L"
            End With

            Rigacor += 1
            ' 16 - 2 = 14 rows, which lands on the bottom of the 12-row detail box and the top of
            ' the IRPEF line.
            YCor += LenY - Altezza10 * 2
            'IRPEF
            With L_DatiStampa(Rigacor)
                .TipoDati = "T"
                .Nome = "NN" + Rigacor.ToString
                .Testo = "IRPEF"
                .PosiX = ColImporti
                .PosiY = YCor
                .DisegnaRettangolo = True
                .Larghezza = DimColImporti + DimCor
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "L"
            End With
            Rigacor += 1
            Valore = StipendioMensile01("Irpef")
            With L_DatiStampa(Rigacor)

                .TipoDati = "T"
                .Nome = "NN" + Rigacor.ToString
                .Testo = Valore.ToString("N2")
                .PosiX = ColRitenute
                .PosiY = YCor
                .Larghezza = DimColImportiBis
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "L"
                .AllineamentoVerticale = "C"
            End With
            Rigacor += 1
            YCor += Altezza10 * 2

            'Stipendio Netto
            With L_DatiStampa(Rigacor)
                .TipoDati = "T"
                .Nome = "NN" + Rigacor.ToString
                .Testo = "Stipendio Netto"
                .PosiX = ColImporti
                .PosiY = YCor
                .DisegnaRettangolo = True
                .Larghezza = DimColImporti + DimCor
                .Altezza = Altezza10 * 3
                .AllineamentoOrizzontale = "L"
            End With
            Rigacor += 1
            Valore = StipendioMensile01("StipendioNetto")
            With L_DatiStampa(Rigacor)

                .TipoDati = "T"
                .Nome = "NN" + Rigacor.ToString
                .Testo = Valore.ToString("N2")
                .PosiX = ColCompetenze
                .PosiY = YCor
                .DisegnaRettangolo = True
                ' The net amount spans both total columns and is 3 rows high, one more than the
                ' other total lines.
                .Larghezza = DimColRitenute + DimColImportiBis
                .Altezza = Altezza10 * 3
                .AllineamentoOrizzontale = "L"
                .AllineamentoVerticale = "C"
            End With

            '************************************************
            '******************  R I G A 1
            '************************************************
            NomeLabel(1) = "Stipendio Mensile depurato IIS Conglobato"
            NomeLabel(2) = "Contingenza"
            NomeLabel(3) = "Compenso Professionale"
            NomeLabel(4) = "Vacanza Contratturale"
            NomeLabel(5) = "Aumento"
            NomeLabel(6) = "Ore Aggiuntive"
            NomeLabel(7) = "Adpersonam"
            NomeLabel(8) = ""
            NomeLabel(9) = "Tredicesima"

            NomeCampo(1) = "StipendioBase"
            NomeCampo(2) = "ContingenzaBase"
            NomeCampo(3) = "RetribuzioneProfessionale"
            NomeCampo(4) = "VacanzaContratto"
            NomeCampo(5) = "AumentoContratto"
            NomeCampo(6) = "OreAggiuntive"
            NomeCampo(7) = "AdPersonam"
            NomeCampo(8) = "Imp03"
            NomeCampo(9) = "ImpTredicesima"


            ' Each item takes two entries on the same row, amount then label. Rigacor is
            ' incremented before each use, so the net amount in entry 27 is not overwritten.
            For Indice = 1 To 9
                Try

                    Rigacor += 1
                    Dim ValoreNumerico As Decimal
                    ' A missing column or a DBNull value throws here after Rigacor has already
                    ' moved on once. The error is passed on to the outer Catch, which reports it
                    ' and returns False.
                    ValoreNumerico = StipendioMensile01(NomeCampo(Indice))
                    L_DatiStampa(Rigacor).Testo = ValoreNumerico.ToString("N2")
                    L_DatiStampa(Rigacor).PosiY = YSTIPENDIO + Indice * YPASSODRIGORE
                    L_DatiStampa(Rigacor).PosiX = ColImportiBis

                    L_DatiStampa(Rigacor).AllineamentoOrizzontale = "L"
                    L_DatiStampa(Rigacor).Larghezza = DimColImportiBis

                    Rigacor += 1
                    L_DatiStampa(Rigacor).Testo = NomeLabel(Indice)
                    L_DatiStampa(Rigacor).PosiY = YSTIPENDIO + Indice * YPASSODRIGORE
                    L_DatiStampa(Rigacor).PosiX = ColImporti
                    L_DatiStampa(Rigacor).AllineamentoOrizzontale = "V"
                    L_DatiStampa(Rigacor).Larghezza = DimCor

                Catch ex As Exception
                    Throw
                End Try
            Next

            '************************************************
            '******************  R I G A 2
            '************************************************
            NomeLabel(1) = "EtiRiduz01"
            NomeLabel(2) = "EtiRiduz02"
            NomeLabel(3) = "EtiRiduz03"
            NomeLabel(4) = "EtiRiduz04"
            NomeLabel(5) = "EtiRiduz05"

            NomeCampo(1) = "ImpRiduz01"
            NomeCampo(2) = "ImpRiduz02"
            NomeCampo(3) = "ImpRiduz03"
            NomeCampo(4) = "ImpRiduz04"
            NomeCampo(5) = "ImpRiduz04"

            For Indice = 1 To 4
                Try

                    Rigacor += 1
                    Dim ValoreNumerico As Decimal
                    ValoreNumerico = StipendioMensile01(NomeCampo(Indice))
                    L_DatiStampa(Rigacor).Testo = ValoreNumerico.ToString("N2")
                    L_DatiStampa(Rigacor).PosiY = YBusta + Indice * YPASSODRIGORE
                    L_DatiStampa(Rigacor).PosiX = ColImportiBis
                    L_DatiStampa(Rigacor).AllineamentoOrizzontale = "L"
                    L_DatiStampa(Rigacor).Larghezza = DimColImportiBis

                    Rigacor += 1
                    Dim Stringa01 As String
                    ' Labels in this block are read from the row itself, not fixed text. A DBNull
                    ' label throws on the assignment to a String, and by then the amount entry is
                    ' already placed, so the amount prints without its label.
                    Stringa01 = StipendioMensile01(NomeLabel(Indice))
                    L_DatiStampa(Rigacor).Testo = StipendioMensile01(NomeLabel(Indice))
                    L_DatiStampa(Rigacor).PosiY = YBusta + Indice * YPASSODRIGORE
                    L_DatiStampa(Rigacor).PosiX = ColImporti
                    L_DatiStampa(Rigacor).AllineamentoOrizzontale = "V"
                    L_DatiStampa(Rigacor).Larghezza = DimCor

                Catch ex As Exception

                End Try
            Next


            '************************************************
            '******************  R I G A 3
            NomeLabel(1) = "Imponibile Irpef"
            NomeLabel(2) = "Irpef al lordo delle detrazioni"
            NomeLabel(3) = "Detrazione Lavoro Dipendente"
            NomeLabel(4) = "Detrazione Coniuge"
            NomeLabel(5) = "Detrazione Figli"
            NomeLabel(6) = "Detrazione Altri Familiari"
            NomeLabel(7) = "Irpef Regionale"

            NomeCampo(1) = "ImponibileIrpef"
            NomeCampo(2) = "IrpefLordo"
            NomeCampo(3) = "DetLavDip"
            NomeCampo(4) = "DetConiuge"
            NomeCampo(5) = "DetFigli"
            NomeCampo(6) = "DetAltriFamiliari"

            NomeCampo(7) = "IrpefRegionale"

            Dim IndiceSpazio As Integer

            IndiceSpazio = 0
            For Indice = 1 To 7
                Try
                    ' From the third item on, rows move down one extra step. This leaves a blank
                    ' row between the two tax lines and the deductions: offsets are 1, 2, 4, 5, 6,
                    ' 7 and 8 rows below YF24.
                    If Indice = 3 Then
                        IndiceSpazio += 1
                    End If
                    Rigacor += 1
                    Dim ValoreNumerico As Decimal
                    ValoreNumerico = StipendioMensile01(NomeCampo(Indice))

                    L_DatiStampa(Rigacor).Testo = ValoreNumerico.ToString("N2")
                    L_DatiStampa(Rigacor).PosiY = YF24 + YPASSODRIGORE * (Indice + IndiceSpazio)
                    L_DatiStampa(Rigacor).PosiX = ColImportiBis
                    L_DatiStampa(Rigacor).AllineamentoOrizzontale = "L"
                    L_DatiStampa(Rigacor).Larghezza = DimColImportiBis

                    Rigacor += 1
                    L_DatiStampa(Rigacor).Testo = NomeLabel(Indice)
                    L_DatiStampa(Rigacor).PosiY = YF24 + YPASSODRIGORE * (Indice + IndiceSpazio)
                    L_DatiStampa(Rigacor).PosiX = ColImporti
                    L_DatiStampa(Rigacor).AllineamentoOrizzontale = "V"
                    L_DatiStampa(Rigacor).Larghezza = DimCor

                Catch ex As Exception
                    Throw
                End Try
            Next


        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Stampa Corpo Stipendio Mese", "")
            Return False
        End Try

        Return True

    End Function


End Class
