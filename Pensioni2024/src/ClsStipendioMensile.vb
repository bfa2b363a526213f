''' <summary>
''' Cedolino dello stipendio del mese di calcolo (riga di DsCalcoli.StipendioMese): voci mensili dalla
''' riga del riepilogo stipendi (importi annui), ritenute previdenziali dalle tabelle Riduzioni, Irpef
''' e detrazioni con GarmeTia.ClsCalcolo_Tasse, stipendio netto.
''' </summary>
Public Class ClsStipendioMensile
    ''' <summary>
    ''' RigaStipendio supplies the annual amounts, RigaStip receives the monthly results in place,
    ''' and RigaCarriera supplies the employee code and Mansione; all three must be set before
    ''' Ricalcola_StipendioMensile runs.
    ''' </summary>
    Friend RigaStipendio As DataRow
    Friend RigaStip As DataRow
    Friend RigaCarriera As DataRow
    ''' <summary>
    ''' Reset at the start and set True only after the last field is written, so False means
    ''' RigaStip may be incomplete.
    ''' </summary>
    Friend CalcoloEffettuato As Boolean = False

    Friend Sub Ricalcola_StipendioMensile()
        CalcoloEffettuato = False
        Try
            'la tabella contiene solo lo stipendio corrente
            RigaStip.Table.Clear()
            ' The date decides the divisor, whether the professional pay enters the
            ' thirteenth-month rate, the tax date and the months with a regional surcharge.
            Dim DataStipendio As Date = RigaStipendio("DataCorrente")
            Dim Mansione As Integer = RigaCarriera("MansioneStipendio")
            ' importi annui del riepilogo in mensili (in euro anche prima del 2002), in proporzione
            ' alle ore fatte
            Dim Divisore As Decimal = 12
            If DataStipendio < #1/1/2002# Then Divisore = 12 * 1936.27D
            Dim Rapporto As Decimal = 1
            If Not IsDBNull(RigaStipendio("RapportoOre")) Then Rapporto = RigaStipendio("RapportoOre")
            ' For example, an annual Stipendio of 24000 with RapportoOre 0.5 after 2002 gives
            ' 24000 * 0.5 / 12 = 1000 per month.
            Dim StipendioBase As Decimal = Importo("Stipendio") * Rapporto / Divisore
            Dim Contingenza As Decimal = Importo("Contingenza") * Rapporto / Divisore
            Dim RetribuzioneProfessionale As Decimal = Importo("Funzione") * Rapporto / Divisore
            Dim Vacanza As Decimal = Importo("Vacanza") * Rapporto / Divisore
            Dim Aumento As Decimal = Importo("Aumento") * Rapporto / Divisore
            Dim AdPersonam As Decimal = Importo("AdPersonam") * Rapporto / Divisore
            Dim ImportoFisso As Decimal = Importo("ImportoFisso") * Rapporto / Divisore
            ' Extra-hours pay is not scaled by Rapporto and is left out of Stipendio, so it never
            ' enters the thirteenth-month rate.
            Dim OreAggiuntive As Decimal = (Importo("CompensoOreAggiuntive") + Importo("CompensoOreInPiu")) / Divisore
            Dim Stipendio As Decimal = StipendioBase + Vacanza + Aumento + AdPersonam + ImportoFisso
            ' rateo mensile della tredicesima: dal 1996 senza la retribuzione professionale
            Dim Tredicesima As Decimal = Stipendio + Contingenza
            If DataStipendio < #1/1/1996# Then Tredicesima = Tredicesima + RetribuzioneProfessionale
            ' For example, Stipendio 1000 and Contingenza 200 after 1996 give a monthly rate of
            ' 1200 / 12 = 100.
            Tredicesima = Tredicesima / 12
            Dim TotaleImpStipendio As Decimal = Stipendio + Contingenza + RetribuzioneProfessionale + OreAggiuntive + Tredicesima

            RigaStip("CodiceDipende") = RigaCarriera("CodiceDipende")
            RigaStip("CodiceMansione") = Mansione
            RigaStip("Mansione") = Mansione
            RigaStip("StipendioBase") = StipendioBase
            RigaStip("ContingenzaBase") = Contingenza
            RigaStip("RetribuzioneProfessionale") = RetribuzioneProfessionale
            RigaStip("VacanzaContratto") = Vacanza
            RigaStip("AumentoContratto") = Aumento
            RigaStip("Adpersonam") = AdPersonam
            RigaStip("EtiImp03") = "Importo Fisso"
            RigaStip("Imp03") = ImportoFisso
            RigaStip("OreAggiuntive") = OreAggiuntive
            RigaStip("ImpTredicesima") = Tredicesima
            RigaStip("TotaleImpStipendio") = TotaleImpStipendio

            ' Ritenute previdenziali e assistenziali (tabelle Riduzioni alla data)
            Dim Riduzioni As New Collection
            Dim TotaleRid, TotaleRitAggiunte, TotaleRid13 As Decimal
            CAV_CalcoloTasse_Dll.CalcoloRiduzioni(Stipendio, Contingenza, RetribuzioneProfessionale, OreAggiuntive, Mansione,
                                                  DataStipendio, Riduzioni, TotaleRid, TotaleRitAggiunte, TotaleRid13)
            ' Only the first four deductions are written, into fields suffixed 01 to 04; any
            ' further ones are ignored.
            For Indice As Integer = 1 To Math.Min(Riduzioni.Count, 4)
                Dim Riduzione As GarmeTia.ClsRiduzione = Riduzioni(Indice)
                Dim Posizione As String = "0" & Indice
                RigaStip("EtiRiduz" & Posizione) = Riduzione.NomeRiduzione
                RigaStip("EtiDiRiduz" & Posizione) = Riduzione.PercentDiStipendio.ToString("0.##")
                RigaStip("EtiSuRiduz" & Posizione) = Riduzione.PercentSuStipendio.ToString("0.##")
                RigaStip("ImpRiduz" & Posizione) = Riduzione.TotaleRiduz + Riduzione.RiduzioneAggiunte
            Next
            ' The deduction on the thirteenth month is spread over twelve months, like its rate.
            Dim RitenutaTredicesima As Decimal = TotaleRid13 / 12
            RigaStip("EtiTredicesima") = "Ritenute su rateo tredicesima"
            RigaStip("ImpRiduzTredicesima") = RitenutaTredicesima
            Dim TotaleRitenute As Decimal = TotaleRid + TotaleRitAggiunte + RitenutaTredicesima
            ' TotaleRiduz is stored as N2-formatted text, while TotaleRitenute holds the numeric
            ' total that includes the thirteenth-month deduction.
            RigaStip("TotaleRiduz") = (TotaleRid + TotaleRitAggiunte).ToString("N2")
            RigaStip("TotaleRitenute") = TotaleRitenute

            ' Irpef sull'imponibile annuo, detrazioni del lavoro dipendente e familiari
            Dim ImponibileIrpef As Decimal = TotaleImpStipendio - TotaleRitenute
            ' The tax library works on yearly income, so the monthly taxable amount is multiplied
            ' by 12 and every result is divided by 12; a monthly 1500 is passed as 18000.
            Dim ImponibileAnnuo As Decimal = ImponibileIrpef * 12
            ' All inputs, including the family data from DatiAnagrafe, must be set before
            ' Ricalcola, whose results are read just after.
            CAV_CalcoloTasse_Dll.DataCalcolo(True) = DataStipendio
            CAV_CalcoloTasse_Dll.ImponibileLordo(True) = ImponibileAnnuo
            CAV_CalcoloTasse_Dll.DatoConiuge = DatiAnagrafe.DatoConiuge
            CAV_CalcoloTasse_Dll.NumeroFigliMin3 = DatiAnagrafe.NumeroFigliMin3
            CAV_CalcoloTasse_Dll.NumeroFigliMag3 = DatiAnagrafe.NumeroFigliMag3
            CAV_CalcoloTasse_Dll.NumeroAltriFam = DatiAnagrafe.NumeroAltriFam
            CAV_CalcoloTasse_Dll.CodiceTipoLavoro(True) = "LavDip"
            CAV_CalcoloTasse_Dll.Ricalcola()
            Dim Irpef As Decimal = CAV_CalcoloTasse_Dll.ImpIrpefNetto / 12
            RigaStip("ImponibileIrpef") = ImponibileIrpef
            RigaStip("IrpefLordo") = CAV_CalcoloTasse_Dll.ImpIrpefLordo / 12
            RigaStip("DetLavDip") = CAV_CalcoloTasse_Dll.DetLavDip_Pens / 12
            RigaStip("DEtConiuge") = CAV_CalcoloTasse_Dll.DetMoglie / 12
            RigaStip("DetFigli") = CAV_CalcoloTasse_Dll.DetFigli / 12
            RigaStip("DetAltriFamiliari") = CAV_CalcoloTasse_Dll.DetFam / 12
            RigaStip("Irpef") = Irpef
            ' addizionale regionale dell'anno precedente, trattenuta da febbraio a novembre
            Dim IrpefRegionale As Decimal = 0
            ' The regional surcharge is zero in January and December.
            If DataStipendio.Month >= 2 And DataStipendio.Month < 12 Then
                IrpefRegionale = CAV_CalcoloTasse_Dll.CalcoloIrpefRegionale(CodiceRegione, ImponibileAnnuo, DataStipendio) / 11
            End If
            RigaStip("IrpefRegionale") = IrpefRegionale
            RigaStip("StipendioNetto") = TotaleImpStipendio - TotaleRitenute - Irpef - IrpefRegionale
            CalcoloEffettuato = True
        Catch ex As Exception
            MostraErrore(ex, "Calcolo stipendio mensile", "Ricalcola_StipendioMensile")
        End Try
    End Sub

    ''' <summary>
    ''' A DBNull column counts as zero, so an absent amount adds nothing; an unknown column name
    ''' throws and is caught by the caller.
    ''' </summary>
    Private Function Importo(ByVal Colonna As String) As Decimal
        If IsDBNull(RigaStipendio(Colonna)) Then Return 0
        Return RigaStipendio(Colonna)
    End Function
End Class
