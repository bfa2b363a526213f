' Builds the layout of one TFS settlement page by filling a preallocated array of print-element
' descriptors. The page is a four-column grid with description, amounts, competenze and ritenute
' columns, and it holds bordered section boxes, captions, and amounts read from the first row of
' the TFS table. StampaCorpoTFS_StampaPagina first resets every entry from index 1 to default text
' settings. It then fills entries in a fixed order with a running index, so each slot's meaning
' depends only on its position in that sequence. Vertical positions are multiples of Altezza10
' counted from YIN, and the three detail loops place rows against anchors computed up front that
' must agree with the boxes placed by hand.
Partial Public Class ClsStampaCorpoReporter
    ''' <summary>
    ''' Writes the layout into L_DatiStampa in place and returns True once all entries are set. An
    ''' exception that escapes the inner handlers is reported through MostraErrore and gives False.
    ''' Twenty-seven hand-placed entries fill indices 1 to 27 and the detail loops fill 28 to 67, so
    ''' the array must reach index 67.
    ''' </summary>
    Friend Function StampaCorpoTFS_StampaPagina(ByRef L_DatiStampa() As VBClassiStampa.StrTipoDatiStampa, _
                                         ByVal TabellaTFS As DataTable, _
                                         ByRef IndiceCor As Integer, _
                                         ByRef YIN As Integer, ByVal YFIN As Integer, _
                                         ByVal TabellaTFR As DataTable) As Boolean
        Try
            ' Altezza starts at one row; besides being reused as the current box height, this
            ' first value sets the half-row offset of YINAttuale below.
            Dim Altezza As Integer = Altezza10
            ' BaseStampa is the printable width that the four columns share.
            Dim BaseStampa As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa()

            Dim PuntoInAS = New Point(VbStampaFunzioni.FoglioStampa.PosiXIn(), VbStampaFunzioni.FoglioStampa.PosiYIn())
            Dim PuntoFinAS = New Point(VbStampaFunzioni.FoglioStampa.PosiXFIn(), VbStampaFunzioni.FoglioStampa.PosiYFin())


            Dim LarColImporto As Integer
            Dim LarColImportoT As Integer
            Dim LarColImportoC As Integer
            Dim LarColImportoR As Integer
            ' The three amount columns each come from the same value of 35, and the description
            ' column takes whatever width is left. For example, with BaseStampa 800 and each
            ' conversion giving 140, LarColImportoR is 800 - 420 = 380.
            Dim LarCs04 As Single = 35
            LarColImporto = VBGenerali.TrasformainCentPollici(LarCs04)
            LarCs04 = 35
            LarColImportoT = VBGenerali.TrasformainCentPollici(LarCs04)
            LarCs04 = 35
            LarColImportoC = VBGenerali.TrasformainCentPollici(LarCs04)
            LarColImportoR = BaseStampa - (LarColImporto + LarColImportoC + LarColImportoT)

            Dim PosiX As Integer
            PosiX = PuntoInAS.X
            Dim PosiXDesc = PosiX
            ' With the numbers above and a left edge X, the columns start at X, X+380, X+520 and
            ' X+660.
            Dim PosiXImp = PosiX + LarColImportoR
            Dim PosiXTot = PosiX + LarColImportoR + LarColImporto
            ' PosiXComp adds LarColImporto twice, so it lines up with the end of the competenze
            ' column only while LarColImporto equals LarColImportoT, as it does with both set from
            ' 35.
            Dim PosiXComp = PosiX + LarColImportoR + LarColImporto + LarColImporto

            Dim Numero_Elementi_Manuali As Integer = 14

            ' Sized 14, so indices 0 to 14 exist; the loops below read at most indices 1 to 9.
            Dim E_Descrizione(Numero_Elementi_Manuali) As String
            Dim E_Importo(Numero_Elementi_Manuali) As String
            Dim L_Tipo_Dati(Numero_Elementi_Manuali) As VbStampaFunzioni.TipoDatiStampa
            Dim L_PosX(Numero_Elementi_Manuali) As Integer
            Dim L_Larghezza(Numero_Elementi_Manuali) As Integer

            Dim TipoStampa(10, 10) As VbStampaFunzioni.TipoDatiStampa

            Dim Indice As Integer


            Dim YINPartiteFisse As Integer
            Dim YINPartiteRidDef As Integer
            Dim YINPartiteRidAnn As Integer

            ' Anchors are counted from YIN without the half-row offset used by the boxes. Fixed
            ' items fall at YIN + 4 to 12 rows inside a box spanning 3.5 to 13.5, and reduction
            ' rows fall at 18 to 21 inside 17.5 to 27.5. The fiscal rows fall between 32 and 39
            ' inside 31.5 to 43.5.
            Dim YINICoRiga = Altezza10
            YINPartiteFisse = YIN + YINICoRiga * 3
            YINPartiteRidDef = YINPartiteFisse + YINICoRiga * 14
            YINPartiteRidAnn = YINPartiteRidDef + YINICoRiga * 14


            Dim RigaTfs As DataRow
            ' Only the first row is used; if it can't be read, the exception reaches the outer
            ' handler and the method returns False.
            RigaTfs = TabellaTFS(0)
            Dim RigaTfr As DataRow
            RigaTfr = TabellaTFR(0)

            ' Slot 0 is never touched. Every later slot gets text type, Font10I, no rectangle,
            ' one-row height and description width. The detail loops set only text, position,
            ' alignment and width, so they rely on these defaults for height, font and type.
            For Indice = 1 To L_DatiStampa.Count - 1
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
                        .RapportoAltezzaRiga = 1
                        .AllineamentoOrizzontale = "C"
                        .AllineamentoVerticale = "C"

                        .Altezza = Altezza10
                        .Larghezza = LarColImportoR
                    End With
                Catch ex As Exception
                    ' A failing slot is reported and the loop goes on to the next one.
                    VBGenerali.MostraErrore(ex, "RigaStampa", "")
                End Try
            Next
            ' With YIN = 100 and Altezza10 = 10, the headers start at 105, half a row below YIN.
            Dim YINAttuale As Double = YIN + (Altezza / 2)


            Dim IndicePro As Integer = 1

            ' The header band is three rows tall. Descrizione and Importi fill its whole height,
            ' Totali takes the upper half, and Competenze and Ritenute take the lower half.
            Altezza = Altezza10 * 3

            With L_DatiStampa(IndicePro)


                .Nome = "NN" + IndicePro.ToString
                .Testo = "Descrizione"
                .PosiX = PosiXDesc

                .PosiY = YINAttuale
                .DisegnaRettangolo = True
                .Larghezza = LarColImportoR
                .Altezza = Altezza


            End With

            IndicePro += 1

            With L_DatiStampa(IndicePro)
                .Nome = "NN" + IndicePro.ToString
                .Testo = "Importi"
                .PosiX = PosiXImp
                .PosiY = YINAttuale
                .DisegnaRettangolo = True
                .Larghezza = LarColImporto
                .Altezza = Altezza

            End With

            IndicePro += 1

            With L_DatiStampa(IndicePro)
                .Nome = "NN" + IndicePro.ToString
                .Testo = "Totali"
                .PosiX = PosiXTot
                .PosiY = YINAttuale
                .Altezza = Altezza / 2
                .DisegnaRettangolo = True
                ' Totali spans twice LarColImporto, which covers the competenze and ritenute
                ' sub-headers only while the three amount widths stay equal.
                .Larghezza = LarColImporto * 2

            End With

            IndicePro += 1


            With L_DatiStampa(IndicePro)
                .Nome = "NN" + IndicePro.ToString
                .Testo = "Competenze"
                ' Competenze sits at the same X as Totali, directly beneath it.
                .PosiX = PosiXTot
                .PosiY = YINAttuale + Altezza / 2
                .DisegnaRettangolo = True
                .Larghezza = LarColImportoT
                .Altezza = Altezza / 2

            End With

            IndicePro += 1


            With L_DatiStampa(IndicePro)
                .Nome = "NN" + IndicePro.ToString
                .Testo = "Ritenute"
                .PosiX = PosiXComp
                .PosiY = YINAttuale + Altezza / 2
                .DisegnaRettangolo = True
                .Larghezza = LarColImportoT
                .Altezza = Altezza / 2

            End With
            IndicePro += 1

            ' YINAttuale is now YIN + 3.5 rows, the bottom of the header band and the top of the
            ' first body section.
            YINAttuale += Altezza

            ' The body box is 10 rows tall. The two right columns below are 12 rows tall, so they
            ' run through the TFS Lordo row.
            Altezza = Altezza10 * 10

            ' This entry and the next three outline the first body section: description and amount
            ' boxes 10 rows tall, and competenze and ritenute boxes 12 rows tall.
            With L_DatiStampa(IndicePro)
                .TipoDati = "R"
                .Nome = "NN" + IndicePro.ToString
                .Testo = "aaaaa"
                .PosiX = PosiXDesc

                .PosiY = YINAttuale
                .DisegnaRettangolo = True
                .Larghezza = LarColImportoR
                .Altezza = Altezza


            End With

            IndicePro += 1

            With L_DatiStampa(IndicePro)
                .TipoDati = "R"
                .Nome = "NN" + IndicePro.ToString
                .Testo = "bbb"
                .PosiX = PosiXImp
                .PosiY = YINAttuale
                .DisegnaRettangolo = True
                .Larghezza = LarColImporto
                .Altezza = Altezza

            End With

            IndicePro += 1


            With L_DatiStampa(IndicePro)
                .TipoDati = "R"
                .Nome = "NN" + IndicePro.ToString
                .Testo = "ccc"
                .PosiX = PosiXTot
                .PosiY = YINAttuale
                .DisegnaRettangolo = True
                .Larghezza = LarColImportoT
                ' 10 + 2 rows: this column also holds the TFS Lordo amount, which has no
                ' rectangle of its own.
                .Altezza = Altezza + Altezza10 * 2
                .AllineamentoOrizzontale = "L"
                .AllineamentoVerticale = "B"

            End With

            IndicePro += 1


            With L_DatiStampa(IndicePro)
                .TipoDati = "R"
                .Nome = "NN" + IndicePro.ToString
                .Testo = "dd"
                .PosiX = PosiXComp
                .PosiY = YINAttuale
                .DisegnaRettangolo = True
                .Larghezza = LarColImportoC
                .Altezza = Altezza + Altezza10 * 2

            End With

            IndicePro += 1
            ' YINAttuale is now YIN + 13.5 rows, the bottom of the description and amount boxes,
            ' where the TFS Lordo caption goes.
            YINAttuale += Altezza


            With L_DatiStampa(IndicePro)
                .TipoDati = "T"
                .Nome = "NN" + IndicePro.ToString
                .Testo = "TFS Lordo"
                .PosiX = PosiXDesc
                .PosiY = YINAttuale
                .DisegnaRettangolo = True
                ' The caption spans the description and amount columns, so it fills the gap under
                ' the 10-row boxes beside the last two rows of the taller boxes.
                .Larghezza = LarColImportoR + LarColImporto
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "L"

            End With
            IndicePro += 1

            ' The value is converted to Decimal outside any inner handler, so a DBNull or missing
            ' column ends the layout with False.
            Dim ImpTotaleOrario As Decimal = RigaTfs("BuonuscitaLorda")
            With L_DatiStampa(IndicePro)
                .TipoDati = "T"
                .Nome = "NN" + IndicePro.ToString
                .Testo = ImpTotaleOrario.ToString("N2")
                ' It has no rectangle of its own and sits inside the competenze box that was
                ' lengthened by two rows.
                .PosiX = PosiXTot
                .PosiY = YINAttuale
                .Larghezza = LarColImportoT
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "L"
                .AllineamentoVerticale = "C"

            End With
            IndicePro += 1

            ' YINAttuale is now YIN + 15.5 rows, the header of the withholdings section.
            YINAttuale += Altezza10 * 2
            With L_DatiStampa(IndicePro)
                .TipoDati = "T"
                .Nome = "NN" + IndicePro.ToString
                .Testo = "Ritenute assistenziali e Previdenziali"
                .PosiX = PosiXDesc
                .PosiY = YINAttuale
                .DisegnaRettangolo = True
                .Larghezza = LarColImportoR + LarColImporto
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "C"

            End With

            IndicePro += 1

            ' These totals boxes are 14 rows tall, from 15.5 to 29.5. They enclose the section
            ' header, its 10-row body and the Riduzione row.
            Altezza = Altezza10 * 14

            With L_DatiStampa(IndicePro)
                .TipoDati = "R"
                .Nome = "NN" + IndicePro.ToString
                .Testo = "eee"
                .PosiX = PosiXTot
                .PosiY = YINAttuale
                .DisegnaRettangolo = True
                .Larghezza = LarColImportoT
                .Altezza = Altezza
                .AllineamentoOrizzontale = "L"

            End With
            IndicePro += 1

            With L_DatiStampa(IndicePro)
                .TipoDati = "R"
                .Nome = "NN" + IndicePro.ToString
                .Testo = "fffff"
                .PosiX = PosiXComp
                .PosiY = YINAttuale
                .DisegnaRettangolo = True
                .Larghezza = LarColImportoC
                .Altezza = Altezza
                .AllineamentoOrizzontale = "L"

            End With

            IndicePro += 1
            ' 14 - 4 leaves 10 rows. The description and amount boxes start two rows lower, below
            ' the header, so they end at 27.5 with the Riduzione row beneath them.
            Altezza = Altezza - Altezza10 * 4

            With L_DatiStampa(IndicePro)
                .TipoDati = "R"
                .Nome = "NN" + IndicePro.ToString
                .Testo = "gggg"
                .PosiX = PosiXDesc
                .PosiY = YINAttuale + Altezza10 * 2
                .DisegnaRettangolo = True
                .Larghezza = LarColImportoR
                .Altezza = Altezza
                .AllineamentoOrizzontale = "V"

            End With
            IndicePro += 1

            With L_DatiStampa(IndicePro)
                .TipoDati = "R"
                .Nome = "NN" + IndicePro.ToString
                .Testo = "gggg  oooo"
                .PosiX = PosiXImp
                .PosiY = YINAttuale + Altezza10 * 2
                .DisegnaRettangolo = True
                .Larghezza = LarColImporto
                .Altezza = Altezza
                .AllineamentoOrizzontale = "V"

            End With

            IndicePro += 1

            ' Moves 12 rows, to the Riduzione row at the bottom of the right columns.
            YINAttuale += Altezza + Altezza10 * 2


            ' The Riduzione caption covers 27.5 to 29.5 rows, the last two rows of the 14-row
            ' totals boxes.
            With L_DatiStampa(IndicePro)
                .TipoDati = "T"
                .Nome = "NN" + IndicePro.ToString
                .Testo = "Riduzione"
                .PosiX = PosiXDesc
                .PosiY = YINAttuale
                .DisegnaRettangolo = True
                .Larghezza = LarColImportoR + LarColImporto
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "L"

            End With
            IndicePro += 1
            ' This amount goes in the ritenute column, unlike TFS Lordo, which goes in the
            ' competenze column.
            Dim TotalRitenute As Decimal = RigaTfs("ImportoRiduzione")
            With L_DatiStampa(IndicePro)
                .TipoDati = "T"
                .Nome = "NN" + IndicePro.ToString
                .Testo = TotalRitenute.ToString("N2")
                .PosiX = PosiXComp
                .PosiY = YINAttuale
                .Larghezza = LarColImportoC
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "L"
                .AllineamentoVerticale = "C"

            End With
            IndicePro += 1

            ' YINAttuale is now YIN + 29.5 rows, the header of the fiscal section.
            YINAttuale += Altezza10 * 2
            With L_DatiStampa(IndicePro)
                .TipoDati = "T"
                .Nome = "NN" + IndicePro.ToString
                .Testo = "Dettaglio Ritenute fiscali"
                .PosiX = PosiXDesc
                .PosiY = YINAttuale
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 1
                .Larghezza = LarColImporto + LarColImportoR
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "C"

            End With

            IndicePro += 1

            ' Twelve rows for the description and amount boxes under the two-row header, spanning
            ' 31.5 to 43.5.
            Altezza = Altezza10 * 12

            With L_DatiStampa(IndicePro)
                .TipoDati = "R"
                .Nome = "NN" + IndicePro.ToString
                .Testo = "hhhhhh"
                .PosiX = PosiXDesc
                .PosiY = YINAttuale + (Altezza10 * 2)
                .DisegnaRettangolo = True
                .Larghezza = LarColImportoR
                .Altezza = Altezza
                .AllineamentoOrizzontale = "V"

            End With
            IndicePro += 1

            With L_DatiStampa(IndicePro)
                .TipoDati = "R"
                .Nome = "NN" + IndicePro.ToString
                .Testo = "iiiiii"
                .PosiX = PosiXImp
                .PosiY = YINAttuale + (Altezza10 * 2)
                .DisegnaRettangolo = True
                .Larghezza = LarColImporto
                .Altezza = Altezza
                .AllineamentoOrizzontale = "V"

            End With
            IndicePro += 1

            ' These totals boxes are 16 rows tall, from 29.5 to 45.5. They enclose the header, the
            ' 12-row body and the IRPEF row.
            Altezza = Altezza10 * 16

            With L_DatiStampa(IndicePro)
                .TipoDati = "R"
                .Nome = "NN" + IndicePro.ToString
                .Testo = "llll"
                .PosiX = PosiXTot
                .PosiY = YINAttuale
                .DisegnaRettangolo = True
                .Larghezza = LarColImportoT
                .Altezza = Altezza
                .AllineamentoOrizzontale = "L"

            End With
            IndicePro += 1
            With L_DatiStampa(IndicePro)
                .TipoDati = "R"
                .Nome = "NN" + IndicePro.ToString
                .Testo = "mmmmmmm"
                .PosiX = PosiXComp
                .PosiY = YINAttuale
                .DisegnaRettangolo = True
                .Larghezza = LarColImportoC
                .Altezza = Altezza
                .AllineamentoOrizzontale = "L"

            End With

            IndicePro += 1
            ' Adding 16 - 2 = 14 rows puts YINAttuale at 43.5, so IRPEF takes the last two rows of
            ' the 16-row boxes.
            YINAttuale += Altezza - Altezza10 * 2

            With L_DatiStampa(IndicePro)
                .TipoDati = "T"
                .Nome = "NN" + IndicePro.ToString
                .Testo = "IRPEF"
                .PosiX = PosiXDesc
                .PosiY = YINAttuale
                .DisegnaRettangolo = True
                .Larghezza = LarColImportoR + LarColImporto
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "L"

            End With
            IndicePro += 1

            Dim ImpTotalIrpef As Decimal = RigaTfs("ImportoIrpefBuon")
            With L_DatiStampa(IndicePro)
                .TipoDati = "T"
                .Nome = "NN" + IndicePro.ToString
                .Testo = ImpTotalIrpef.ToString("N2")
                .PosiX = PosiXComp
                .PosiY = YINAttuale
                .Larghezza = LarColImportoC
                .Altezza = Altezza10 * 2
                .AllineamentoOrizzontale = "L"
                .AllineamentoVerticale = "C"

            End With
            IndicePro += 1

            ' YINAttuale is now YIN + 45.5 rows, below every column box; the TFS Netto row is
            ' three rows tall and ends at 48.5.
            YINAttuale += Altezza10 * 2

            With L_DatiStampa(IndicePro)
                .TipoDati = "T"
                .Nome = "NN" + IndicePro.ToString
                .Testo = "TFS Netto"
                .PosiX = PosiXDesc
                .PosiY = YINAttuale
                .DisegnaRettangolo = True
                .Larghezza = LarColImportoR + LarColImporto
                .Altezza = Altezza10 * 3
                .AllineamentoOrizzontale = "L"

            End With
            IndicePro += 1
            Dim StipendioNetto As Decimal = RigaTfs("ImportoNettoBuon")
            ' Unlike the other totals, the TFS net draws its own rectangle across both total columns,
            ' because the tall column boxes end above it.
            With L_DatiStampa(IndicePro)
                .TipoDati = "T"
                .Nome = "NN" + IndicePro.ToString
                .Testo = StipendioNetto.ToString("N2")
                .PosiX = PosiXTot
                .PosiY = YINAttuale
                .DisegnaRettangolo = True
                .Larghezza = LarColImportoT + LarColImportoC
                .Altezza = Altezza10 * 3
                .AllineamentoOrizzontale = "L"
                .AllineamentoVerticale = "C"

            End With


            ' Labels and the TFS column names are paired by index. Index 8 has an empty label, so
            ' its amount prints with no description.
            E_Descrizione(1) = "Stipendio Mensile depurato IIS Conglobato"
            E_Descrizione(2) = "Contingenza"
            E_Descrizione(3) = "Compenso Professionale"
            E_Descrizione(4) = "Vacanza Contratturale"
            E_Descrizione(5) = "Aumento"
            E_Descrizione(6) = "Ore Aggiuntive"
            E_Descrizione(7) = "Adpersonam"
            E_Descrizione(8) = ""
            E_Descrizione(9) = "Tredicesima"

            E_Importo(1) = "StipendioBase"
            E_Importo(2) = "ContingenzaBase"
            E_Importo(3) = "RetribuzioneProfessinale"
            E_Importo(4) = "VacanzaContratto"
            E_Importo(5) = "AumentoContratto"
            E_Importo(6) = "OreAggiuntive"
            E_Importo(7) = "AdPersonam"
            E_Importo(8) = "Imp03"
            E_Importo(9) = "ImpTredicesima"


            ' Each pass fills two consecutive slots on the same row, the amount then the label,
            ' using slots 28 to 45. Item 1 lands at YIN + 4 rows, half a row below the top of its
            ' 10-row box.
            For Indice = 1 To 9
                Try
                    IndicePro += 1
                    Dim Importo As Decimal = RigaTfs(E_Importo(Indice))
                    L_DatiStampa(IndicePro).Testo = Importo.ToString("N2")
                    L_DatiStampa(IndicePro).PosiY = YINPartiteFisse + Indice * YINICoRiga
                    L_DatiStampa(IndicePro).PosiX = PosiXImp
                    L_DatiStampa(IndicePro).AllineamentoOrizzontale = "L"
                    ' LarColImportoC matches the amounts column here only because all three amount
                    ' widths come from the same value of 35.
                    L_DatiStampa(IndicePro).Larghezza = LarColImportoC
                    IndicePro += 1
                    L_DatiStampa(IndicePro).Testo = E_Descrizione(Indice)
                    L_DatiStampa(IndicePro).PosiY = YINPartiteFisse + Indice * YINICoRiga
                    L_DatiStampa(IndicePro).PosiX = PosiXDesc
                    L_DatiStampa(IndicePro).AllineamentoOrizzontale = "V"
                    L_DatiStampa(IndicePro).Larghezza = LarColImportoR
                Catch ex As Exception
                End Try

            Next

            ' Here E_Descrizione holds column names rather than text: the reduction labels are
            ' read from the TFS row itself.
            E_Descrizione(1) = "EtiRiduz01"
            E_Descrizione(2) = "EtiRiduz02"
            E_Descrizione(3) = "EtiRiduz03"
            E_Descrizione(4) = "EtiRiduz04"
            E_Descrizione(5) = "EtiRiduz05"

            E_Importo(1) = "ImpRiduz01"
            E_Importo(2) = "ImpRiduz02"
            E_Importo(3) = "ImpRiduz03"
            E_Importo(4) = "ImpRiduz04"
            E_Importo(5) = "ImpRiduz04"

            ' Four reduction rows land at YIN + 18 to 21 rows, using slots 46 to 53.
            For Indice = 1 To 4
                Try
                    IndicePro += 1
                    Dim Importo As Decimal = RigaTfs(E_Importo(Indice))
                    L_DatiStampa(IndicePro).Testo = Importo.ToString("N2")
                    L_DatiStampa(IndicePro).PosiY = YINPartiteRidDef + Indice * YINICoRiga
                    L_DatiStampa(IndicePro).PosiX = PosiXImp
                    L_DatiStampa(IndicePro).AllineamentoOrizzontale = "L"
                    L_DatiStampa(IndicePro).Larghezza = LarColImportoC
                    IndicePro += 1
                    Dim EtiRiduz As String = RigaTfs(E_Descrizione(Indice))
                    L_DatiStampa(IndicePro).Testo = RigaTfs(E_Descrizione(Indice))
                    L_DatiStampa(IndicePro).PosiY = YINPartiteRidDef + Indice * YINICoRiga
                    L_DatiStampa(IndicePro).PosiX = PosiXDesc
                    L_DatiStampa(IndicePro).AllineamentoOrizzontale = "V"
                    L_DatiStampa(IndicePro).Larghezza = LarColImportoR
                Catch ex As Exception
                End Try
            Next

            ' Entry 7's column name contains a space and is passed to the row lookup exactly as
            ' written.
            E_Descrizione(1) = "Imponibile Irpef"
            E_Descrizione(2) = "Irpef al lordo delle detrazioni"
            E_Descrizione(3) = "Detrazione Lavoro Dipendente"
            E_Descrizione(4) = "Detrazione Coniuge"
            E_Descrizione(5) = "Detrazione Figli"
            E_Descrizione(6) = "Detrazione Altri Familiari"
            E_Descrizione(7) = "Irpef Regionale"


            E_Importo(1) = "ImponibileIrpef"
            E_Importo(2) = "IrpefLordo"
            E_Importo(3) = "DetLavDip"
            E_Importo(4) = "DetConiuge"
            E_Importo(5) = "DetFigli"
            E_Importo(6) = "DetAltriFamiliari"
            E_Importo(7) = "Irpef Regionale"

            ' Contatore becomes 1 from the third item on, which leaves one blank row between the
            ' IRPEF figures and the deductions. Rows go YIN + 32 and 33, then 35 to 39, using
            ' slots 54 to 67.
            Dim Contatore As Integer = 0
            For Indice = 1 To 7
                Try
                    If Indice = 3 Then

                        ' It is raised only once, at Indice = 3, and stays 1 for the remaining
                        ' items.
                        Contatore += 1
                    End If
                    IndicePro += 1
                    Dim Importo As Decimal = RigaTfs(E_Importo(Indice))


                    L_DatiStampa(IndicePro).Testo = Importo.ToString("N2")
                    L_DatiStampa(IndicePro).PosiY = YINPartiteRidAnn + (Indice + Contatore) * YINICoRiga
                    L_DatiStampa(IndicePro).PosiX = PosiXImp
                    L_DatiStampa(IndicePro).AllineamentoOrizzontale = "L"
                    L_DatiStampa(IndicePro).Larghezza = LarColImportoC
                    IndicePro += 1
                    L_DatiStampa(IndicePro).Testo = E_Descrizione(Indice)
                    L_DatiStampa(IndicePro).PosiY = YINPartiteRidAnn + (Indice + Contatore) * YINICoRiga
                    L_DatiStampa(IndicePro).PosiX = PosiXDesc
                    L_DatiStampa(IndicePro).AllineamentoOrizzontale = "V"
                    L_DatiStampa(IndicePro).Larghezza = LarColImportoR
                Catch ex As Exception
                End Try
            Next

        Catch ex As Exception
            ' Reached by failures outside the per-entry handlers, for example the first-row reads
            ' or the amounts placed by hand.
            VBGenerali.MostraErrore(ex, "Stampa Corpo Stipendio Mese", "")
            Return False
        End Try

        ' True is returned even when some detail rows were skipped by the empty handlers above.
        Return True

    End Function
End Class
