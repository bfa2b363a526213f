''' <summary>
''' Builds the salary summary tables of DsRiepilogoStipendi from results that VBCalcoli writes into
''' DsCalcoli, then derives monthly, yearly and pre-role figures from them.
''' Calcolo_Riepiloghi_Stipendi runs the chain in order: career summary first, then monthly rows
''' either expanded from that summary or copied from emoluments, then yearly totals, which end by
''' rebuilding the pre-role months. Each step clears its target table before filling it. A
''' missing-data case or an exception makes a step return False, reported through MsgBar or
''' MostraErrore, and stops the chain. Months run 1 to 13 in each year, where 13 is the thirteenth
''' payment dated December.
''' </summary>
Module VbCalcoli_DatasetRiepilogo
    ''' <summary>
    ''' Riepilogo degli stipendi della carriera in DsRiepilogoStipendi: lo calcola VBCalcoli in
    ''' DsCalcoli.RiepilogoImportiStipendi e qui viene copiato riga per riga.
    ''' </summary>
    ''' <returns>True/False</returns>
    Friend Function CalcolaRiepilogo_StipendiCarriera() As Boolean
        Dim Riepilogo As DataTable = VbAvvioPensione.DsRiepilogoStipendi.RiepilogoImportiStipendi
        ' The table is cleared before VBCalcoli runs, so if that calculation fails the summary is
        ' left empty rather than holding figures from an earlier run.
        Riepilogo.Clear()
        If Not VBCalcoli.CalcolaRiepilogoStipendiDa96() Then Return False
        Try
            For Each RigaCalcoli As DataRow In VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.Rows
                Dim RigaNuova As DataRow = Riepilogo.NewRow
                For Each Colonna As DataColumn In Riepilogo.Columns
                    ' Only columns that have no Expression and that also exist in the DsCalcoli
                    ' table are copied. Computed columns cannot be assigned, and target columns
                    ' missing from the source keep their default value.
                    If Colonna.Expression = "" And RigaCalcoli.Table.Columns.Contains(Colonna.ColumnName) Then
                        RigaNuova(Colonna.ColumnName) = RigaCalcoli(Colonna.ColumnName)
                    End If
                Next
                Riepilogo.Rows.Add(RigaNuova)
            Next
        Catch ex As Exception
            MostraErrore(ex, "Riepilogo stipendi carriera", "CalcolaRiepilogo_StipendiCarriera")
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Stipendi mensili (13 mensilità per anno) dal riepilogo della carriera, con le voci separate:
    ''' ogni mese prende gli importi annui dell'ultima riga del riepilogo iniziata entro quel mese,
    ''' fino al mese precedente l'ultima riga (data pensione). Prima del 2002 gli importi sono in lire.
    ''' Aggiorna anche DsCalcoli.ImportiStipendiMensili con VBCalcoli.CalcolaStipendiMensili.
    ''' </summary>
    ''' <returns>True/False</returns>
    Friend Function CalcolaRiepilogo_StipendiMensili() As Boolean
        Dim Riepilogo As DataTable = VbAvvioPensione.DsRiepilogoStipendi.RiepilogoImportiStipendi
        Dim Mensili As DataTable = VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili
        ' Both monthly tables are emptied even when the function then returns False, so later
        ' steps never see months from an earlier run.
        Mensili.Clear()
        VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Clear()
        ' The career summary must already be filled by CalcolaRiepilogo_StipendiCarriera, because
        ' every month below is taken from it.
        If Riepilogo.Rows.Count = 0 Then
            MsgBar("Calcolo Stipendi mensili non Fatto per mancanza dati tabella importi", 0)
            Return False
        End If
        If Not VBCalcoli.CalcolaStipendiMensili() Then Return False
        Try
            Dim Vista As New DataView(Riepilogo)
            Vista.Sort = "DataCorrente ASC"
            ' After sorting, the first and last rows bound the loop. DataLimite is the first of
            ' the last row's month, and that month is never written: with a last row on 15 March
            ' 2024, February 2024 is the final month produced.
            Dim DataPrimaRiga As Date = Vista(0).Item("DataCorrente")
            Dim DataUltimaRiga As Date = Vista(Vista.Count - 1).Item("DataCorrente")
            Dim DataLimite As Date = DateSerial(DataUltimaRiga.Year, DataUltimaRiga.Month, 1)
            Dim Anno As Integer = DataPrimaRiga.Year
            Dim Mese As Integer = DataPrimaRiga.Month
            ' The exit test runs before each month is written. If the first and last rows fall in
            ' the same month, no row is added and the function still returns True.
            Do
                'il mese 13 (tredicesima) ha la data di dicembre
                Dim DataMese As Date = DateSerial(Anno, Math.Min(Mese, 12), 1)
                If Not DataMese < DataLimite Then Exit Do
                ' This keeps every row that starts before the first of the following month,
                ' meaning rows that start in or before this month. The date uses MM/dd/yyyy in
                ' invariant culture so the # literal parses the same way everywhere. For month 13,
                ' the bound is 1 January of the next year, the same as December.
                Dim Filtro As String = "DataCorrente < #" & DataMese.AddMonths(1).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
                Dim Righe As DataRow() = Riepilogo.Select(Filtro, "DataCorrente ASC")
                ' The last row in ascending order is the most recent one in effect. The array
                ' cannot be empty, because the first row always falls before the bound.
                Dim R As DataRow = Righe(Righe.Length - 1)
                Dim Divisore As Decimal = 12
                ' Before 2002 the annual amount is divided by 12 and by 1936.27, so lire figures
                ' land on the same scale as later rows. For example, 24,000,000 gives about
                ' 1032.91. From 2002 on, an annual 24,000 gives 2000.
                If DataMese < #1/1/2002# Then Divisore = 12 * 1936.27D
                Dim Stipendio As Decimal = (Nz(R("Stipendio")) + Nz(R("ImportoFisso"))) / Divisore
                Dim Funzione As Decimal = Nz(R("Funzione")) / Divisore
                Dim CompensoAggiuntivo As Decimal = 0
                ' Prima del 1996 la funzione fa parte dello stipendio, poi è compenso aggiuntivo
                ' (non nella tredicesima)
                If DataMese < #1/1/1996# Then
                    Stipendio = Stipendio + Funzione
                ElseIf Mese <> 13 Then
                    CompensoAggiuntivo = Funzione
                End If
                Dim Vacanza As Decimal = Nz(R("Vacanza")) / Divisore
                Dim Aumento As Decimal = Nz(R("Aumento")) / Divisore
                Dim AdPersonam As Decimal = Nz(R("AdPersonam")) / Divisore
                Dim Contingenza As Decimal = Nz(R("Contingenza")) / Divisore
                ' A missing RapportoOre counts as 1, so the effective amounts below equal the full
                ' amounts.
                Dim Rapporto As Single = 1
                If Not IsDBNull(R("RapportoOre")) Then Rapporto = R("RapportoOre")
                Dim RigaMese As DataRow = Mensili.NewRow
                RigaMese("CodiceDipende") = DatiAnagrafe.CodiceDipende
                RigaMese("Anno") = Anno
                RigaMese("Mese") = Mese
                ' This compares the first of the month with the legal start date. With a start on
                ' 15 September, September is still pre-role and October is the first month counted
                ' as Ruolo.
                RigaMese("Ruolo") = Not DataMese < DatiAnagrafe.DataImmissioneGiuridica
                RigaMese("OrarioMansione") = Nz(R("OreContratto"))
                RigaMese("OreFatte") = Nz(R("OreFatte"))
                RigaMese("RapportoOre") = Rapporto
                RigaMese("Stipendio") = Stipendio
                RigaMese("StipendioBase") = Stipendio + Vacanza + Aumento + AdPersonam
                RigaMese("Vacanza") = Vacanza
                RigaMese("Aumento") = Aumento
                RigaMese("AdPersonam") = AdPersonam
                RigaMese("Compenso_Ore_InPiu") = Nz(R("CompensoOreInPiu")) / Divisore
                RigaMese("Compenso_Ore_Aggiuntive") = Nz(R("CompensoOreAggiuntive")) / Divisore
                RigaMese("Contingenza") = Contingenza
                RigaMese("CompensoAggiuntivo") = CompensoAggiuntivo
                ' The effective amount scales the base by the hours ratio. A base of 2000 with
                ' RapportoOre 0.5 gives 1000. Contingenza and the additional pay are scaled the
                ' same way on the next lines.
                RigaMese("StipendioEffettivo") = (Stipendio + Vacanza + Aumento + AdPersonam) * Rapporto
                RigaMese("ContingenzaEffettiva") = Contingenza * Rapporto
                RigaMese("CompensiAggiuntiviEffettivi") = CompensoAggiuntivo * Rapporto
                Mensili.Rows.Add(RigaMese)
                ' Month 13 is followed by January of the next year, so each year yields up to 13
                ' rows.
                Mese = Mese + 1
                If Mese > 13 Then
                    Mese = 1
                    Anno = Anno + 1
                End If
            Loop
        Catch ex As Exception
            MostraErrore(ex, "Stipendi mensili", "CalcolaRiepilogo_StipendiMensili")
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Stipendi mensili dagli emolumenti: li calcola VBCalcoli in DsCalcoli.ImportiStipendiMensili
    ''' e qui passano in DsRiepilogoStipendi (emolumenti effettivi, rapporto ore 1).
    ''' </summary>
    ''' <returns>True/False</returns>
    Friend Function CalcolaRiepilogo_StipendiMensiliDaEmolumenti() As Boolean
        Dim Mensili As DataTable = VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili
        Mensili.Clear()
        VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Clear()
        ' VBCalcoli builds the monthly emolument rows in DsCalcoli. If it fails, the cleared
        ' tables stay empty.
        If Not VBCalcoli.CalcolaStipendiMensiliDaEmolumenti() Then Return False
        Try
            For Each R As DataRow In VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Rows
                ' Month 13 is mapped to December so that the Ruolo test gives the thirteenth
                ' payment the same status as December.
                Dim DataMese As Date = DateSerial(R("Anno"), Math.Min(CInt(R("Mese")), 12), 1)
                Dim RigaMese As DataRow = Mensili.NewRow
                RigaMese("CodiceDipende") = DatiAnagrafe.CodiceDipende
                RigaMese("Anno") = R("Anno")
                RigaMese("Mese") = R("Mese")
                RigaMese("Ruolo") = Not DataMese < DatiAnagrafe.DataImmissioneGiuridica
                RigaMese("Stipendio") = Nz(R("Stipendio"))
                RigaMese("StipendioBase") = Nz(R("StipendioBase"))
                RigaMese("Contingenza") = Nz(R("Contingenza"))
                RigaMese("CompensoAggiuntivo") = Nz(R("Aggiuntivi"))
                ' Effective amounts equal the full amounts here, with no hours scaling.
                ' OrarioMansione, OreFatte and RapportoOre are not set in this path.
                RigaMese("StipendioEffettivo") = Nz(R("StipendioBase"))
                RigaMese("ContingenzaEffettiva") = Nz(R("Contingenza"))
                RigaMese("CompensiAggiuntiviEffettivi") = Nz(R("Aggiuntivi"))
                Mensili.Rows.Add(RigaMese)
            Next
        Catch ex As Exception
            MostraErrore(ex, "Stipendi mensili da emolumenti", "CalcolaRiepilogo_StipendiMensiliDaEmolumenti")
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Totali per anno (distinti ruolo/preruolo) degli stipendi mensili in ImportiStipendiPerAnno,
    ''' e stipendi mensili dei servizi preruolo in ImpStipMensPreruolo.
    ''' </summary>
    ''' <returns>True/False</returns>
    Friend Function CalcolaRiepilogo_StipendiPerAnno() As Boolean
        Dim Mensili As DataTable = VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili
        Dim PerAnno As DataTable = VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiPerAnno
        PerAnno.Clear()
        If Mensili.Rows.Count = 0 Then
            MsgBar("Stipendi per anno non calcolati per mancanza stipendi mensili", 0)
            Return False
        End If
        Try
            ' One yearly row is made for each distinct (Anno, Ruolo) pair. A year in which the
            ' legal start date falls therefore gives two rows, one pre-role and one in role.
            For Each Gruppo As DataRow In New DataView(Mensili).ToTable(True, "Anno", "Ruolo").Rows
                ' Ruolo.ToString yields True or False, which the DataTable expression syntax reads
                ' as boolean literals.
                Dim Filtro As String = "Anno = " & Gruppo("Anno") & " AND Ruolo = " & Gruppo("Ruolo").ToString
                ' The highest Mese in the group (13 when the thirteenth is present) supplies the
                ' hours and ratio for the whole year.
                Dim UltimoMese As DataRow = Mensili.Select(Filtro, "Mese DESC")(0)
                Dim RigaAnno As DataRow = PerAnno.NewRow
                RigaAnno("CodiceDipende") = DatiAnagrafe.CodiceDipende
                RigaAnno("Anno") = Gruppo("Anno")
                RigaAnno("Ruolo") = Gruppo("Ruolo")
                RigaAnno("OrarioMansione") = UltimoMese("OrarioMansione")
                RigaAnno("OreFatte") = UltimoMese("OreFatte")
                RigaAnno("RapportoOre") = UltimoMese("RapportoOre")
                ' Compute returns DBNull when the filter matches no values or only nulls, and Nz
                ' turns that into 0.
                RigaAnno("Stipendio") = Nz(Mensili.Compute("Sum(Totale)", Filtro))
                RigaAnno("StipendioBase") = Nz(Mensili.Compute("Sum(StipendioBase)", Filtro))
                RigaAnno("Contingenza") = Nz(Mensili.Compute("Sum(Contingenza)", Filtro))
                RigaAnno("CompensoAggiuntivo") = Nz(Mensili.Compute("Sum(CompensoAggiuntivoTotale)", Filtro))
                RigaAnno("Maggiore") = Nz(Mensili.Compute("Sum(Maggiore)", Filtro))
                Dim StipendioEffettivo As Decimal = Nz(Mensili.Compute("Sum(TotaleEffettivo)", Filtro))
                Dim ContingenzaEffettiva As Decimal = Nz(Mensili.Compute("Sum(ContingenzaEffettiva)", Filtro))
                RigaAnno("StipendioEffettivo") = StipendioEffettivo
                RigaAnno("ContingenzaEffettiva") = ContingenzaEffettiva
                ' TotaleEffettivo is the sum of the two effective totals computed just above, not
                ' a separate Compute.
                RigaAnno("TotaleEffettivo") = StipendioEffettivo + ContingenzaEffettiva
                RigaAnno("CompensoAggiuntivoEffettivo") = Nz(Mensili.Compute("Sum(CompensoAgg_Totale_Effettivo)", Filtro))
                RigaAnno("MaggioreEffettivo") = Nz(Mensili.Compute("Sum(MaggioreEffettivo)", Filtro))
                PerAnno.Rows.Add(RigaAnno)
            Next
        Catch ex As Exception
            MostraErrore(ex, "Stipendi per anno", "CalcolaRiepilogo_StipendiPerAnno")
            Return False
        End Try
        ' Pre-role months are rebuilt only after the yearly totals succeed, and their result
        ' becomes this function's result.
        Return CalcolaStipendiMensiliPreruolo()
    End Function

    ''' <summary>
    ''' Stipendi mensili dei servizi preruolo del dipendente (DsArcPensDip.ServiziPreruolo): per ogni
    ''' mese del periodo, gli importi iniziali (classe 0) della mansione svolta alla data, in
    ''' proporzione all'orario svolto.
    ''' </summary>
    Private Function CalcolaStipendiMensiliPreruolo() As Boolean
        Dim Preruolo As DataTable = VbAvvioPensione.DsRiepilogoStipendi.ImpStipMensPreruolo
        Preruolo.Clear()
        Try
            ' Single quotes in the code are doubled so that the LIKE literal stays well formed.
            Dim Filtro As String = "CodiceLavoratore like '" & Replace(DatiAnagrafe.CodiceDipende, "'", "''") & "'"
            For Each Periodo As DataRow In VbAvvioPensione.DsArcPensDip.Tables("ServiziPreruolo").Select(Filtro, "DataInizio ASC")
                ' A period missing its start, end or role code is skipped entirely.
                If IsDBNull(Periodo("DataInizio")) Or IsDBNull(Periodo("DataFine")) Or IsDBNull(Periodo("CodiceMansione")) Then Continue For
                Dim Mansione As Integer = Periodo("CodiceMansione")
                Dim OreMansione As Integer = VBLeggeImporti.Oremansione(Mansione)
                Dim Rapporto As Single = 1
                ' With OrarioSvolto 18 and 36 role hours, the ratio is 0.5. When the role's hours
                ' are 0 or less, or no hours were worked, the ratio stays 1.
                If OreMansione > 0 And Not IsDBNull(Periodo("OrarioSvolto")) Then Rapporto = Periodo("OrarioSvolto") / OreMansione
                Dim DataInizio As Date = Periodo("DataInizio")
                Dim DataFine As Date = Periodo("DataFine")
                Dim Anno As Integer = DataInizio.Year
                Dim Mese As Integer = DataInizio.Month
                Do
                    Dim DataMese As Date = DateSerial(Anno, Math.Min(Mese, 12), 1)
                    ' The first of the month is compared with DataFine. A period ending on 10
                    ' March still produces March, and the thirteenth is produced only if DataFine
                    ' is on or after 1 December.
                    If DataMese > DataFine Then Exit Do
                    ' Periods are read in start-date order, so when periods overlap, the earliest
                    ' one keeps any month already written.
                    If Preruolo.Select("Anno = " & Anno & " AND Mese = " & Mese).Length = 0 Then
                        Dim Stipendio, Contingenza, Funzione, Vacanza, Aumento As Decimal
                        ' The five amounts come back as annual figures through ByRef, and are made
                        ' monthly by the divisions below.
                        Call ImportiAnnuiIniziali(Mansione, DataMese, Stipendio, Contingenza, Funzione, Vacanza, Aumento)
                        Dim Divisore As Decimal = 12
                        If DataMese < #1/1/2002# Then Divisore = 12 * 1936.27D
                        Dim CompensoAggiuntivo As Decimal = 0
                        If DataMese < #1/1/1996# Then
                            Stipendio = Stipendio + Funzione
                        ElseIf Mese <> 13 Then
                            ' From 1996 the role allowance becomes monthly additional pay, except
                            ' on the thirteenth. Before 1996 it is added to Stipendio and divided
                            ' on the next line instead.
                            CompensoAggiuntivo = Funzione / Divisore
                        End If
                        ' Vacanza and Aumento are folded into Stipendio, so Stipendio and
                        ' StipendioBase hold the same value for pre-role months.
                        Stipendio = (Stipendio + Vacanza + Aumento) / Divisore
                        Contingenza = Contingenza / Divisore
                        Dim RigaMese As DataRow = Preruolo.NewRow
                        RigaMese("CodiceDipende") = DatiAnagrafe.CodiceDipende
                        RigaMese("Anno") = Anno
                        RigaMese("Mese") = Mese
                        RigaMese("Ruolo") = False
                        RigaMese("OrarioMansione") = OreMansione
                        If Not IsDBNull(Periodo("OrarioSvolto")) Then RigaMese("OreFatte") = Periodo("OrarioSvolto")
                        RigaMese("RapportoOre") = Rapporto
                        RigaMese("Stipendio") = Stipendio
                        RigaMese("StipendioBase") = Stipendio
                        RigaMese("Contingenza") = Contingenza
                        RigaMese("CompensoAggiuntivo") = CompensoAggiuntivo
                        RigaMese("StipendioEffettivo") = Stipendio * Rapporto
                        RigaMese("ContingenzaEffettiva") = Contingenza * Rapporto
                        RigaMese("CompensiAggiuntiviEffettivi") = CompensoAggiuntivo * Rapporto
                        ' Both additional-pay columns receive the same scaled value.
                        RigaMese("CompensoAggiuntivoEffettivo") = CompensoAggiuntivo * Rapporto
                        Preruolo.Rows.Add(RigaMese)
                    End If
                    Mese = Mese + 1
                    If Mese > 13 Then
                        Mese = 1
                        Anno = Anno + 1
                    End If
                Loop
            Next
        Catch ex As Exception
            MostraErrore(ex, "Stipendi mensili preruolo", "CalcolaStipendiMensiliPreruolo")
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Importi annui di ingresso (classe 0) della mansione alla data, dalle tabelle stipendi, con le
    ''' stesse regole del riepilogo della carriera (VBCalcoli.CalcolaRiepilogoStipendiDa96).
    ''' </summary>
    Private Sub ImportiAnnuiIniziali(ByVal Mansione As Integer, ByVal DataCalcolo As Date, ByRef Stipendio As Decimal,
                                     ByRef Contingenza As Decimal, ByRef Funzione As Decimal,
                                     ByRef Vacanza As Decimal, ByRef Aumento As Decimal)
        ' Class 0 is the entry level of the role at the given date.
        Stipendio = VBLeggeImporti.ImpStipendi(0, Mansione, DataCalcolo)
        Contingenza = VBLeggeImporti.ImpContingenza(Mansione, DataCalcolo)
        ' From 1 July 2003 on, the contingenza amount is subtracted from Stipendio. Earlier dates
        ' keep the table amount as read.
        If Not DataCalcolo < DateSerial(2003, 7, 1) Then Stipendio = Stipendio - Contingenza
        Stipendio = Stipendio + VBLeggeImporti.ImportiFissi(Mansione, DataCalcolo)
        Funzione = 0
        ' Before 1996 the role allowance is read directly. From 1999 it is the monthly additional
        ' pay plus the perequative element, multiplied by 12: 100 + 20 gives 1440. Dates in 1996
        ' to 1998 leave it at 0.
        If DataCalcolo < #1/1/1996# Then
            Funzione = VBLeggeImporti.ImpFunzione(0, Mansione, DataCalcolo)
        ElseIf DataCalcolo >= DateSerial(1999, 1, 1) Then
            Funzione = (VBLeggeImporti.ImpCompAggiuntivo(DataCalcolo, 0, Mansione) +
                        VBLeggeImporti.ImpElementoPerequativo(DataCalcolo, 0, Mansione)) * 12
        End If
        Dim TipoVacanza As String = ""
        Dim ImportoVacanza As Decimal = VBLeggeImporti.VacanzAumento(DataCalcolo, 0, Mansione, TipoVacanza)
        Vacanza = 0
        Aumento = 0
        ' The amount goes to Aumento or Vacanza according to the type string returned with it. Any
        ' other type, including an empty one, leaves both at 0.
        If TipoVacanza = "Aumento" Then
            Aumento = ImportoVacanza
        ElseIf TipoVacanza = "Vacanza Contr." Then
            Vacanza = ImportoVacanza
        End If
    End Sub

    ''' <summary>
    ''' Ricalcola tutti i riepiloghi degli stipendi: carriera, mensili (da emolumenti se scelto) e
    ''' per anno.
    ''' </summary>
    Friend Sub Calcolo_Riepiloghi_Stipendi()
        ' Each step needs the tables filled by the one before, so a failure stops the chain and
        ' leaves the later tables as they were.
        If Not CalcolaRiepilogo_StipendiCarriera() Then Exit Sub
        ' FlagUsaEmolumenti chooses the source of the monthly rows. Both paths fill the same
        ' DsRiepilogoStipendi monthly table.
        If DatiAnagrafe.FlagUsaEmolumenti Then
            If Not CalcolaRiepilogo_StipendiMensiliDaEmolumenti() Then Exit Sub
        Else
            If Not CalcolaRiepilogo_StipendiMensili() Then Exit Sub
        End If
        ' The result of the yearly totals, including the pre-role step, is not checked here.
        Call CalcolaRiepilogo_StipendiPerAnno()
    End Sub

    ''' <summary>
    ''' Montante contributivo dalla data di inizio contributivo alla cessazione, sugli stipendi
    ''' mensili calcolati dai riepiloghi (VBCalcoliPensione.ImpMontanteContributivo, che riempie
    ''' DsPensione.MontanteContributivo).
    ''' </summary>
    Friend Function ImpMontanteContributivo_Riepilogo(ByVal DataInizioContributivo As Date, ByVal DataCessazione As Date,
                                                      ByVal MontanteIniziale As Decimal, ByVal Stato As Integer) As Decimal
        ' All four arguments are passed through unchanged, and the amount returned is the one
        ' computed there.
        Return VBCalcoliPensione.ImpMontanteContributivo(DataInizioContributivo, DataCessazione, MontanteIniziale, Stato)
    End Function

    ''' <summary>
    ''' DBNull and Nothing become 0. Any other value goes through CDec, which throws on non-numeric
    ''' values; every call here sits inside a Try.
    ''' </summary>
    Private Function Nz(ByVal Valore As Object) As Decimal
        If IsDBNull(Valore) OrElse Valore Is Nothing Then Return 0
        Return CDec(Valore)
    End Function
End Module
