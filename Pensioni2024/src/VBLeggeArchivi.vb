Imports System.Data.OleDb

''' <summary>
''' Reads and writes the employee archive (ArcPensDip: Anagrafe and the tables that hang on it by
''' CodiceLavoratore) and looks up the tables loaded at start-up (ISTAT, PIL, pension
''' requirements, motivations). The in-memory state of the current employee is DatiAnagrafe; the
''' service tables stay in DsArcPensDip, filtered by code by each form.
''' </summary>
Module VBLeggeArchivi

    ''' <summary>
    ''' Tables written through their adapter, in the order the rows are added. Deletions go in the
    ''' same order and before Anagrafe, because the database cascades from Anagrafe.
    ''' </summary>
    Private ReadOnly TabelleDipende() As String = {"DatiPeriodiPensione", "ServiziRuolo", "ServiziPreruolo", "CompensiMensiliTotali", "CompensiMensiliDirigenti"}

    Private Function AdattatoreTabella(ByVal NomeTabella As String) As OleDbDataAdapter
        Select Case NomeTabella
            Case "DatiPeriodiPensione" : Return DaDatiPeriodiPensione
            Case "ServiziRuolo" : Return DaServiziRuolo
            Case "ServiziPreruolo" : Return DaServiziPreRuolo
            Case "CompensiMensiliTotali" : Return DaCompensiMensiliTotali
            Case "CompensiMensiliDirigenti" : Return DaCompensiMensiliDirigenti
        End Select
        Return DaAnagrafe
    End Function

    Private Function FiltroCodice(ByVal Codice As String) As String
        Return "CodiceLavoratore = '" & Replace(Codice, "'", "''") & "'"
    End Function

#Region "Dipendente: lettura, salvataggio, cancellazione"

    ''' <summary>
    ''' True when an Anagrafe row with this code is in the archive (the DataSet mirrors it).
    ''' </summary>
    Friend Function ControllaMemorizzazioneCodice(ByVal Codice As String) As Boolean
        If Codice Is Nothing OrElse Codice = "" Then Return False
        Return DsArcPensDip.Tables("Anagrafe").Rows.Find(Codice) IsNot Nothing
    End Function

    ''' <summary>
    ''' Proposes an unused 7-character code: the first five letters of surname and name, then a
    ''' two-digit counter (ROSSI01 for Rossi Mario). ValoreDefault is left as it is, so the
    ''' caller still asks the user to confirm the proposal.
    ''' </summary>
    Friend Sub DefinisciCodiceSalvataggio(ByRef CodDip As String, ByRef ValoreDefault As String)
        Dim Base As String = ""
        For Each c As Char In UCase(DatiAnagrafe.Cognome & DatiAnagrafe.Nome)
            If Char.IsLetter(c) Then Base &= c
        Next
        Base = Left(Base & "XXXXX", 5)
        For Contatore As Integer = 1 To 99
            Dim Codice As String = Base & Contatore.ToString("00")
            If Not ControllaMemorizzazioneCodice(Codice) Then
                CodDip = Codice
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' Writes the current employee (DatiAnagrafe) under Codice. When CodiceOrig names another
    ''' code, its service rows are copied to Codice first; with Tipo 0 the rows of CodiceOrig are
    ''' then removed (the working record "NESSUNO" becomes the saved one), with Tipo 1 ("Salva con
    ''' nome") they stay. An empty Codice gets a proposed one. Pending changes of the employee
    ''' tables are written to ArcPensDip.
    ''' </summary>
    Friend Function SalvaDipende(ByVal Codice As String, ByVal CodiceOrig As String, ByVal Tipo As Integer) As Boolean
        Try
            If Codice = "" Then DefinisciCodiceSalvataggio(Codice, CodiceOrig)
            If Codice = "" Then Return False
            Dim Copia As Boolean = CodiceOrig <> "" And UCase(CodiceOrig) <> UCase(Codice)

            If Copia Then
                ' Rows already stored under the target code are replaced by the copied ones.
                CancellaArchiviAnagrafe(Codice, 1)
                For Each NomeTabella As String In TabelleDipende
                    Dim Tabella As DataTable = DsArcPensDip.Tables(NomeTabella)
                    For Each Riga As DataRow In Tabella.Select(FiltroCodice(CodiceOrig))
                        Dim Nuova As DataRow = Tabella.NewRow
                        For Each Colonna As DataColumn In Tabella.Columns
                            If Colonna.Expression = "" Then Nuova(Colonna) = Riga(Colonna)
                        Next
                        Nuova("CodiceLavoratore") = Codice
                        Tabella.Rows.Add(Nuova)
                    Next
                Next
            End If

            DatiAnagrafe.CodiceDipende = Codice
            VbAvvioPensione.CodiceDipende = Codice
            MdiFrmBase.BarraStato.Panels(2).Text = Codice
            ScriviDatiDipendente(Codice)
            If Copia And Tipo = 0 Then CancellaArchiviAnagrafe(CodiceOrig, 0)
            Return AggiornaArchivioDipendente()
        Catch ex As Exception
            MostraErrore(ex, "Salva dati dipendente", "SalvaDipende")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Saves the service periods of FrmServiziUtiliPensione together with the Anagrafe row they
    ''' belong to.
    ''' </summary>
    Friend Sub SalvaDatiUtiliPensione(ByVal Codice As String)
        Try
            If Not ControllaMemorizzazioneCodice(Codice) Then
                SalvaDipende(Codice, "", 0)
                Exit Sub
            End If
            ScriviDatiDipendente(Codice)
            If CnPensDip.State = ConnectionState.Closed Then CnPensDip.Open()
            DaAnagrafe.Update(DsArcPensDip, "Anagrafe")
            DaDatiPeriodiPensione.Update(DsArcPensDip, "DatiPeriodiPensione")
        Catch ex As Exception
            MostraErrore(ex, "Salva dati utili pensione", "SalvaDatiUtiliPensione")
        Finally
            CnPensDip.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Loads the Anagrafe row and the DatiPeriodiPensione rows of Codice into DatiAnagrafe. The
    ''' other service tables are already in DsArcPensDip and the forms filter them by code.
    ''' </summary>
    Friend Function LeggeDipende(ByVal Codice As String) As Boolean
        Dim Riga As DataRow = DsArcPensDip.Tables("Anagrafe").Rows.Find(Codice)
        If Riga Is Nothing Then
            MsgBar("Dipendente " & Codice & " non trovato", 0)
            Return False
        End If
        Try
            With DatiAnagrafe
                .CodiceDipende = CStr(Riga("CodiceLavoratore"))
                VbAvvioPensione.CodiceDipende = .CodiceDipende
                .Cognome = Testo(Riga("Cognome"))
                .Nome = Testo(Riga("Nome"))
                If Testo(Riga("Sesso")) <> "" Then .Sesso = Testo(Riga("Sesso"))
                .DatoConiuge = Numero(Riga("Codice_Coniuge"), 1)
                .NumeroFigliMin3 = Numero(Riga("FigliMinori3Anni"), 0)
                .NumeroFigliMag3 = Numero(Riga("FigliMaggiori3Anni"), 0)
                .NumeroAltriFam = Numero(Riga("AltriFamiliari"), 0)
                .NumeroFamiliari = Numero(Riga("PersoneACarico"), 0)
                If Testo(Riga("CodicePensione")) <> "" Then .CodiceTipoPensione = Testo(Riga("CodicePensione"))
                .CodiceComuneNasc = Testo(Riga("CodiceComuneNasc"))
                .OrfanoGuerra = Numero(Riga("CkOrfanoDiGuerra"), 0) <> 0
                .MesiConvenzionaliBuon = Numero(Riga("MesiConvenzionali"), 0)
                .AnnoCalcolo = Numero(Riga("AnnoCalcolo"), Today.Year)

                ' Job, pre-service and military time come before the hiring dates, whose setters
                ' rebuild the initial career with them; the dates come before the pension and
                ' cessation setters, which test against them.
                If Not IsDBNull(Riga("MansionePensionamento")) Then .CodiceMansione(False) = Numero(Riga("MansionePensionamento"), 8)
                If Not IsDBNull(Riga("CodiceMansioneImmissione")) Then .CodiceMansioneImmissione(False) = Numero(Riga("CodiceMansioneImmissione"), -1)
                .C_Carriera.AnniPreruolo(False) = Numero(Riga("AnniPreruolo"), 0)
                .C_Carriera.MesiPreruolo(False) = Numero(Riga("MesiPreruolo"), 0)
                .C_Carriera.GiorniPreruolo(False) = Numero(Riga("GiorniPreruolo"), 0)
                .C_Carriera.AnniMilitare(False) = Numero(Riga("AnniMilitare"), 0)
                .C_Carriera.MesiMilitare(False) = Numero(Riga("MesiMilitare"), 0)
                .C_Carriera.GiorniMilitare(False) = Numero(Riga("GiorniMilitare"), 0)
                .AnniMilitare = .C_Carriera.AnniMilitare(False)
                .MesiMilitare = .C_Carriera.MesiMilitare(False)
                .GiorniMilitare = .C_Carriera.GiorniMilitare(False)
                .DataNascitaP = TestoData(Riga("DataNascita"))
                .DataImmissioneGiuridicaP = TestoData(Riga("DataImmissioneGiuridica"))
                .DataImmissioneEconomicaP = TestoData(Riga("DataImmissioneEconomica"))

                If Testo(Riga("AnnoCalcoloStipendio")) <> "" Then .AnnoCalcoloStipendio = Testo(Riga("AnnoCalcoloStipendio"))
                If Testo(Riga("MeseCalcoloStipendio")) <> "" Then .MeseCalcoloStipendio = Testo(Riga("MeseCalcoloStipendio"))

                ' CodiceCessazione "1": the end-of-work date was given by the user (last day of
                ' its month); otherwise it is computed from the pension date.
                Dim Fornita As Boolean = Testo(Riga("CodiceCessazione")) = "1" And Not IsDBNull(Riga("DataCessazione"))
                .FlagDataCessazioneFornita(False) = Fornita
                If Fornita Then
                    .AnnoCessazioneFornito(False) = CDate(Riga("DataCessazione")).Year.ToString
                    .MeseCessazioneFornito(True) = CDate(Riga("DataCessazione")).Month.ToString
                End If
                If Testo(Riga("AnnoPensione")) <> "" And Testo(Riga("MesePensione")) <> "" Then
                    .AnnoPensione(False) = Testo(Riga("AnnoPensione"))
                    .MesePensione(True) = Testo(Riga("MesePensione"))
                End If

                .OpzioneTuttoContributivo = Not IsDBNull(Riga("OpzioneTuttoContributivo")) AndAlso CBool(Riga("OpzioneTuttoContributivo"))
                If Not IsDBNull(Riga("DataInizioContributivo")) Then .DataInizioContributivo = CDate(Riga("DataInizioContributivo"))
                If Not IsDBNull(Riga("DataInizioTFR")) Then .DataInizioTFR = CDate(Riga("DataInizioTFR"))
            End With

            LeggeDatiUtiliPensione(Codice)

            ' Setting the reconstruction date rebuilds the career, so it goes last.
            If Not IsDBNull(Riga("DataRicostruzioneCarriera")) Then
                DatiAnagrafe.C_Carriera.DataCalcoloRicostruzione = CDate(Riga("DataRicostruzioneCarriera")).ToShortDateString
            End If
            Return True
        Catch ex As Exception
            MostraErrore(ex, "Legge dati dipendente " & Codice, "LeggeDipende")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Row CodiceDato N of DatiPeriodiPensione is row N of the service table of
    ''' FrmServiziUtiliPensione. Rows missing in the archive get the values of a new table. Row 1
    ''' (ruolo) is stored for its readers but not read back: it follows the career dates.
    ''' </summary>
    Private Sub LeggeDatiUtiliPensione(ByVal Codice As String)
        Dim Utili As ClsPensione_CalcoloDatiUtili = DatiAnagrafe.C_Pensione_CalcoliDatiUtili
        Dim Tabella As DataTable = DsArcPensDip.Tables("DatiPeriodiPensione")
        For Indice As Integer = 2 To 15
            Dim Righe() As DataRow = Tabella.Select(FiltroCodice(Codice) & " AND CodiceDato = " & Indice)
            If Righe.Length > 0 Then
                Utili.Anni(Indice, False) = Numero(Righe(0)("Anni"), 0)
                Utili.Mesi(Indice, False) = Numero(Righe(0)("Mesi"), 0)
                Utili.Giorni(Indice, False) = Numero(Righe(0)("Giorni"), 0)
                Utili.ValidoPensione(Indice, False) = Not IsDBNull(Righe(0)("ValidoPensione")) AndAlso CBool(Righe(0)("ValidoPensione"))
                If Tabella.Columns.Contains("ValidoBuonuscita") Then Utili.ValidoBuonuscita(Indice, False) = Not IsDBNull(Righe(0)("ValidoBuonuscita")) AndAlso CBool(Righe(0)("ValidoBuonuscita"))
                If Tabella.Columns.Contains("TipoServizi") Then Utili.C_TabellaDatiUtili.TipoServizi(Indice) = Testo(Righe(0)("TipoServizi"))
            Else
                Utili.Anni(Indice, False) = 0
                Utili.Mesi(Indice, False) = 0
                Utili.Giorni(Indice, False) = 0
                Utili.ValidoPensione(Indice, False) = True
                Utili.ValidoBuonuscita(Indice, False) = Not (Indice = 7 Or Indice >= 10)
            End If
        Next
        Utili.CKOrfanodiGuerra(False) = DatiAnagrafe.OrfanoGuerra
        Utili.Ricalcola_InDatiUtili()
    End Sub

    ''' <summary>
    ''' Puts DatiAnagrafe into the Anagrafe row of Codice (added when missing) and the service
    ''' periods into its DatiPeriodiPensione rows. Only the DataSet changes here.
    ''' </summary>
    Private Sub ScriviDatiDipendente(ByVal Codice As String)
        Dim TabAnagrafe As DataTable = DsArcPensDip.Tables("Anagrafe")
        Dim Riga As DataRow = TabAnagrafe.Rows.Find(Codice)
        Dim Nuova As Boolean = Riga Is Nothing
        If Nuova Then
            Riga = TabAnagrafe.NewRow
            Riga("CodiceLavoratore") = Codice
        End If
        With DatiAnagrafe
            Imposta(Riga, "Cognome", .Cognome)
            Imposta(Riga, "Nome", .Nome)
            Imposta(Riga, "DataNascita", ValoreData(.DataNascita))
            Imposta(Riga, "Sesso", .Sesso)
            Imposta(Riga, "Codice_Coniuge", .DatoConiuge)
            Imposta(Riga, "FigliMinori3Anni", .NumeroFigliMin3)
            Imposta(Riga, "FigliMaggiori3Anni", .NumeroFigliMag3)
            Imposta(Riga, "AltriFamiliari", .NumeroAltriFam)
            Imposta(Riga, "PersoneACarico", .NumeroFamiliari.ToString)
            Imposta(Riga, "CodicePensione", .CodiceTipoPensione)
            Imposta(Riga, "MesePensione", .MesePensione(False))
            Imposta(Riga, "AnnoPensione", .AnnoPensione(False))
            Imposta(Riga, "DataPensione", ValoreData(.DataPensione))
            Imposta(Riga, "TipoCalcoloPensione", .NomeTipoCalcoloPensione)
            Imposta(Riga, "CodiceCessazione", If(.FlagDataCessazioneFornita(False), "1", "0"))
            Imposta(Riga, "DataCessazione", ValoreData(If(.FlagDataCessazioneFornita(False), .DataCessazioneFornito, .DataCessazioneLavoro)))
            Imposta(Riga, "MeseCalcoloStipendio", .MeseCalcoloStipendio)
            Imposta(Riga, "AnnoCalcoloStipendio", .AnnoCalcoloStipendio)
            Imposta(Riga, "DataCalcoloStipendio", ValoreData(.DataCalcoloStipendio))
            Imposta(Riga, "MeseCalcolo", .DataCalcolo.Month)
            Imposta(Riga, "AnnoCalcolo", .AnnoCalcolo)
            Imposta(Riga, "MesiConvenzionali", .MesiConvenzionaliBuon)
            Imposta(Riga, "CkOrfanoDiGuerra", If(.OrfanoGuerra, 1, 0))
            Imposta(Riga, "MansionePensionamento", .CodiceMansione(False).ToString)
            Imposta(Riga, "DataImmissioneGiuridica", ValoreData(.DataImmissioneGiuridica))
            Imposta(Riga, "DataImmissioneEconomica", ValoreData(.DataImmissioneEconomica))
            Imposta(Riga, "CodiceMansioneImmissione", .CodiceMansioneImmissione(False))
            Imposta(Riga, "DataInizioContributivo", ValoreData(.DataInizioContributivo))
            Imposta(Riga, "DataInizioTFR", ValoreData(.DataInizioTFR))
            Imposta(Riga, "AnniPreruolo", .C_Carriera.AnniPreruolo(False))
            Imposta(Riga, "MesiPreruolo", .C_Carriera.MesiPreruolo(False))
            Imposta(Riga, "GiorniPreruolo", .C_Carriera.GiorniPreruolo(False))
            Imposta(Riga, "AnniMilitare", .C_Carriera.AnniMilitare(False))
            Imposta(Riga, "MesiMilitare", .C_Carriera.MesiMilitare(False))
            Imposta(Riga, "GiorniMilitare", .C_Carriera.GiorniMilitare(False))
            Imposta(Riga, "DataRicostruzioneCarriera", ValoreData(.C_Carriera.D_DataCalcoloRicostruzione))
            Imposta(Riga, "CodiceComuneNasc", .CodiceComuneNasc)
            Imposta(Riga, "OpzioneTuttoContributivo", .OpzioneTuttoContributivo)
        End With
        If Nuova Then TabAnagrafe.Rows.Add(Riga)

        Dim Utili As ClsPensione_CalcoloDatiUtili = DatiAnagrafe.C_Pensione_CalcoliDatiUtili
        Dim Periodi As DataTable = DsArcPensDip.Tables("DatiPeriodiPensione")
        For Indice As Integer = 1 To 15
            Dim Righe() As DataRow = Periodi.Select(FiltroCodice(Codice) & " AND CodiceDato = " & Indice)
            Dim RigaPeriodo As DataRow
            If Righe.Length > 0 Then
                RigaPeriodo = Righe(0)
            Else
                RigaPeriodo = Periodi.NewRow
                RigaPeriodo("CodiceLavoratore") = Codice
                RigaPeriodo("CodiceDato") = Indice
            End If
            Imposta(RigaPeriodo, "Anni", Utili.Anni(Indice, False))
            Imposta(RigaPeriodo, "Mesi", Utili.Mesi(Indice, False))
            Imposta(RigaPeriodo, "Giorni", Utili.Giorni(Indice, False))
            Imposta(RigaPeriodo, "ValidoPensione", CBool(Utili.ValidoPensione(Indice, False)))
            Imposta(RigaPeriodo, "ValidoBuonuscita", CBool(Utili.ValidoBuonuscita(Indice, False)))
            Imposta(RigaPeriodo, "TipoServizi", Utili.C_TabellaDatiUtili.TipoServizi(Indice))
            If Righe.Length = 0 Then Periodi.Rows.Add(RigaPeriodo)
        Next
    End Sub

    ''' <summary>
    ''' Sends the pending changes of Anagrafe and of the employee tables to ArcPensDip: first the
    ''' deleted service rows, then Anagrafe, then the other service rows.
    ''' </summary>
    Private Function AggiornaArchivioDipendente() As Boolean
        Try
            If CnPensDip.State = ConnectionState.Closed Then CnPensDip.Open()
            For Each NomeTabella As String In TabelleDipende
                AdattatoreTabella(NomeTabella).Update(DsArcPensDip.Tables(NomeTabella).Select("", "", DataViewRowState.Deleted))
            Next
            DaAnagrafe.Update(DsArcPensDip, "Anagrafe")
            For Each NomeTabella As String In TabelleDipende
                AdattatoreTabella(NomeTabella).Update(DsArcPensDip, NomeTabella)
            Next
            Return True
        Catch ex As Exception
            MostraErrore(ex, "Salva archivio dipendenti", "")
            Return False
        Finally
            CnPensDip.Close()
        End Try
    End Function

    Friend Sub CancellaDipende(ByVal Codice As String)
        CancellaArchiviAnagrafe(Codice, 1)
    End Sub

    ''' <summary>
    ''' Removes the rows of Codice from Anagrafe and from every table of DsArcPensDip that has a
    ''' CodiceLavoratore column. Tipo 1 also deletes them from ArcPensDip (service rows first, the
    ''' database cascades from Anagrafe); with any other Tipo they stay pending in the DataSet.
    ''' </summary>
    Friend Sub CancellaArchiviAnagrafe(ByVal Codice As String, ByVal Tipo As Integer)
        Dim Filtro As String = FiltroCodice(Codice)
        Try
            For Each Tabella As DataTable In DsArcPensDip.Tables
                If Tabella.TableName <> "Anagrafe" And Tabella.Columns.Contains("CodiceLavoratore") Then
                    For Each Riga As DataRow In Tabella.Select(Filtro)
                        Riga.Delete()
                    Next
                End If
            Next
            For Each Riga As DataRow In DsArcPensDip.Tables("Anagrafe").Select(Filtro)
                Riga.Delete()
            Next
        Catch ex As Exception
            MostraErrore(ex, "Cancella dati dipendente " & Codice, "CancellaArchiviAnagrafe")
            Exit Sub
        End Try
        If Tipo <> 1 Then Exit Sub

        Try
            If CnPensDip.State = ConnectionState.Closed Then CnPensDip.Open()
            For Each NomeTabella As String In TabelleDipende
                AdattatoreTabella(NomeTabella).Update(DsArcPensDip.Tables(NomeTabella).Select(Filtro, "", DataViewRowState.Deleted))
            Next
            DaAnagrafe.Update(DsArcPensDip.Tables("Anagrafe").Select(Filtro, "", DataViewRowState.Deleted))
        Catch ex As Exception
            MostraErrore(ex, "Cancella archivio dipendente " & Codice, "CancellaArchiviAnagrafe")
        Finally
            CnPensDip.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Starts an empty working record "NESSUNO": the rows left under that code are deleted and
    ''' DatiAnagrafe goes back to the values of a new employee.
    ''' </summary>
    Friend Sub CreaNuovoDipende()
        Try
            CancellaDipende("NESSUNO")
            With DatiAnagrafe
                ' DatiIniziali first: it gives the career a valid job before the dates are cleared.
                .DatiIniziali()
                .CodiceDipende = "NESSUNO"
                VbAvvioPensione.CodiceDipende = "NESSUNO"
                MdiFrmBase.BarraStato.Panels(2).Text = "NESSUNO"
                .Cognome = ""
                .Nome = ""
                .Sesso = "M"
                .DatoConiuge = 1
                .NumeroFigliMin3 = 0
                .NumeroFigliMag3 = 0
                .NumeroAltriFam = 0
                .NumeroFamiliari = 0
                .CodiceTipoPensione = "Ant"
                .OrfanoGuerra = False
                .MesiConvenzionaliBuon = 0
                .DataNascitaP = ""
                .DataImmissioneGiuridicaP = ""
                .DataImmissioneEconomicaP = ""
                .C_Carriera.AnniPreruolo(False) = 0
                .C_Carriera.MesiPreruolo(False) = 0
                .C_Carriera.GiorniPreruolo(False) = 0
                .C_Carriera.AnniMilitare(False) = 0
                .C_Carriera.MesiMilitare(False) = 0
                .C_Carriera.GiorniMilitare(False) = 0
                .AnniMilitare = 0
                .MesiMilitare = 0
                .GiorniMilitare = 0
                .OpzioneTuttoContributivo = False
            End With
            LeggeDatiUtiliPensione("NESSUNO")
            FrmAnagrafe.AggiornaControlli()
        Catch ex As Exception
            MostraErrore(ex, "Nuovo dipendente", "CreaNuovoDipende")
        End Try
    End Sub

#End Region

#Region "Dirigenti e servizi di ruolo"

    ''' <summary>
    ''' The manager's career starts with the ServiziRuolo row of mansione 13; 1/1/1900 when there
    ''' is none.
    ''' </summary>
    Friend Sub TrovaDataInizioCarrieraDirigente(ByVal Codice As String, ByRef Data As Date)
        Data = DataErrataP
        Dim Righe() As DataRow = DsArcPensDip.Tables("ServiziRuolo").Select(FiltroCodice(Codice) & " AND CodiceMansione = 13", "DataInizio")
        If Righe.Length > 0 Then Data = CDate(Righe(0)("DataInizio"))
    End Sub

    ''' <summary>
    ''' After the career start row of a manager is added or moved, the employee it hangs on must be
    ''' stored before ServiziRuolo is written.
    ''' </summary>
    Friend Sub ControllaMemorizzazioneDirigente(ByVal Codice As String)
        If Not ControllaMemorizzazioneCodice(Codice) Then SalvaDipende(Codice, "", 0)
    End Sub

    ''' <summary>
    ''' Offers to save the ServiziRuolo changes still pending when FrmServiziRuolo closes; refused
    ''' changes stay in the DataSet.
    ''' </summary>
    Friend Sub ControllaValoriCambiatiTabella()
        ' Counted on the rows themselves: GetChanges clones the table, and the clone loses the parent relation its expression column reads.
        If DsArcPensDip.ServiziRuolo.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.Deleted).Length = 0 Then Exit Sub
        If MsgBox("Dati modificati, li salvo?", MsgBoxStyle.YesNo, "Attenzione") <> MsgBoxResult.Yes Then Exit Sub
        Try
            If CnPensDip.State = ConnectionState.Closed Then CnPensDip.Open()
            DaServiziRuolo.Update(DsArcPensDip, "ServiziRuolo")
        Catch ex As Exception
            MostraErrore(ex, "Salva servizi di ruolo", "ControllaValoriCambiatiTabella")
        Finally
            CnPensDip.Close()
        End Try
    End Sub

#End Region

#Region "Esporta e ripristina"

    ''' <summary>
    ''' Exports the employee tables of ArcPensDip, all of them (Codice "") or the rows of one
    ''' employee, to an Excel workbook with one sheet per table (the sheets the restore reads).
    ''' Riferimento goes into the file name; "XML" also writes the same rows, taken from the
    ''' DataSet, to an XML file with its schema.
    ''' </summary>
    Friend Sub BackupArchivi(ByVal Codice As String, ByVal Riferimento As String, ByVal TipoFile As String)
        Dim Tabelle() As String = {"Anagrafe", "DatiPeriodiPensione", "ServiziRuolo", "ServiziPreruolo", "CompensiMensiliTotali", "CompensiMensiliDirigenti"}
        Dim ConXml As Boolean = UCase(Riferimento) = "XML"
        Dim NomeFile As String = "ArcPensDip_" & Today.ToOADate.ToString
        If Riferimento <> "" And Not ConXml Then NomeFile = Riferimento & "_" & Today.ToOADate.ToString

        Dim SelArchivio As New FolderBrowserDialog
        SelArchivio.Description = "Scegliere la cartella di memorizzazione, file: " & NomeFile
        SelArchivio.SelectedPath = CartellaArchivi
        If SelArchivio.ShowDialog() <> DialogResult.OK Then
            MsgBox("Salvataggio NON effettuato")
            Exit Sub
        End If
        Dim PercorsoFile As String = SelArchivio.SelectedPath & "\" & NomeFile

        If UCase(TipoFile) = "XLS" Then
            If System.IO.File.Exists(PercorsoFile & ".XLS") Then
                If MsgBox("File presente, lo cancello?", MsgBoxStyle.YesNo, "Attenzione") <> MsgBoxResult.Yes Then
                    MsgBox("Salvataggio NON effettuato")
                    Exit Sub
                End If
                System.IO.File.Delete(PercorsoFile & ".XLS")
            End If
            Dim Destinazione As String = ""
            StringaConnessioneBackup("XLS_8", PercorsoFile & ".XLS", Destinazione, "")
            Dim CnAppoggio As New OleDbConnection(StringaConPensDip)
            Try
                CnAppoggio.Open()
                For Each NomeTabella As String In Tabelle
                    Dim Comando As New OleDbCommand("SELECT * INTO " & Destinazione & "[" & NomeTabella & "] FROM " & NomeTabella, CnAppoggio)
                    If Codice <> "" Then
                        Comando.CommandText &= " WHERE CodiceLavoratore = ?"
                        Comando.Parameters.AddWithValue("CodiceLavoratore", Codice)
                    End If
                    Comando.ExecuteNonQuery()
                Next
            Catch ex As Exception
                MostraErrore(ex, "Esporta archivi in XLS", "BackupArchivi")
                Exit Sub
            Finally
                CnAppoggio.Close()
            End Try
        End If

        If ConXml Then
            Try
                Dim DsXml As New DataSet("ArcPensDip")
                For Each NomeTabella As String In Tabelle
                    Dim Origine As DataTable = DsArcPensDip.Tables(NomeTabella)
                    Dim Copia As DataTable = DsXml.Tables.Add(NomeTabella)
                    For Each Colonna As DataColumn In Origine.Columns
                        If Colonna.Expression = "" Then Copia.Columns.Add(Colonna.ColumnName, Colonna.DataType)
                    Next
                    For Each Riga As DataRow In Origine.Select(If(Codice = "", "", FiltroCodice(Codice)))
                        Dim Nuova As DataRow = Copia.NewRow
                        For Each Colonna As DataColumn In Copia.Columns
                            Nuova(Colonna) = Riga(Colonna.ColumnName)
                        Next
                        Copia.Rows.Add(Nuova)
                    Next
                Next
                DsXml.WriteXml(PercorsoFile & ".XML", XmlWriteMode.WriteSchema)
            Catch ex As Exception
                MostraErrore(ex, "Esporta archivi in XML", "BackupArchivi")
                Exit Sub
            End Try
        End If
        MsgBox("Salvataggio effettuato")
    End Sub

    ''' <summary>
    ''' Restores employees from a workbook written by BackupArchivi: its sheets are read into a
    ''' DataSet (Anagrafe$ is required) that FrmArchiviRipristina shows and copies into the
    ''' archive. With Tutti False only the chosen employee can be restored ("Scegli").
    ''' </summary>
    Friend Sub RipristinaArchivi_IxveTro(ByVal Tutti As Boolean)
        Dim Dialogo As New OpenFileDialog
        Dialogo.Title = "Fornire la posizione del file *.xls"
        Dialogo.Filter = "(*.xls)|*.xls"
        Dialogo.InitialDirectory = CartellaArchivi
        If Dialogo.ShowDialog() <> DialogResult.OK OrElse Dialogo.FileName = "" Then Exit Sub

        Dim StringaConnessione As String = ""
        ImpostaStringaPerConnessione("XLS", Dialogo.FileName, StringaConnessione, "")
        Dim CnRipristino As New OleDbConnection(StringaConnessione)
        Dim DsRipristino As New DataSet
        Try
            CnRipristino.Open()
            For Each Foglio As DataRow In CnRipristino.GetSchema("Tables").Rows
                Dim NomeFoglio As String = CStr(Foglio("Table_Name"))
                If NomeFoglio.EndsWith("$") Then
                    Dim Da As New OleDbDataAdapter("Select * From [" & NomeFoglio & "]", CnRipristino)
                    Da.Fill(DsRipristino, NomeFoglio.TrimEnd("$"c))
                End If
            Next
        Catch ex As Exception
            MostraErrore(ex, "Ripristina archivi", "RipristinaArchivi_IxveTro")
            Exit Sub
        Finally
            CnRipristino.Close()
        End Try

        If DsRipristino.Tables("Anagrafe") Is Nothing Then
            MsgBox("Errore, manca la tabella anagrafe", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If
        FrmArchiviRipristina.DsRipristina = DsRipristino
        FrmArchiviRipristina.CmdRipristina.Enabled = Tutti
        FrmArchiviRipristina.ShowDialog()
        FrmArchiviRipristina.CmdRipristina.Enabled = True
    End Sub

#End Region

#Region "Indici e aliquote"

    ''' <summary>
    ''' ISTAT index (yearly average for Mese 0, else the month) of the year, linked to the current
    ''' base by CoeffRaccordo, as ClsIndiciIstat gives it (a year the table lacks takes the latest
    ''' year). The callers read nothing back from AnniTrovati.
    ''' </summary>
    Friend Function IndiceIstat(ByVal Anno As Integer, ByVal Mese As Integer, ByRef AnniTrovati As Integer) As Single
        Return CAV_IndiciIstat.Indice_Istat(Anno, Mese)
    End Function

    Private Function ValoreIstat(ByVal Riga As DataRow, ByVal Mese As Integer) As Single
        Dim Valore As Object
        If Mese >= 1 And Mese <= 12 Then Valore = Riga(Mese) Else Valore = Riga("Media")
        If IsDBNull(Valore) OrElse CSng(Valore) <= 0 Then Return 0
        Dim Coefficiente As Single = 1
        If Riga.Table.Columns.Contains("CoeffRaccordo") AndAlso Not IsDBNull(Riga("CoeffRaccordo")) AndAlso CSng(Riga("CoeffRaccordo")) > 0 Then
            Coefficiente = CSng(Riga("CoeffRaccordo"))
        End If
        Return CSng(Valore) * Coefficiente
    End Function

    Private Function ValoreIstat(ByVal Anno As Integer, ByVal Mese As Integer) As Single
        Dim Righe() As DataRow = DsStipendi.Tables("IndiciIstat").Select("Anno = " & Anno)
        If Righe.Length = 0 Then Return 0
        Return ValoreIstat(Righe(0), Mese)
    End Function

    ''' <summary>
    ''' PIL revaluation factor of the year (e.g. 1.02): IndicePIL of Stipendi, else the factors
    ''' ClsIndiciIstat holds; 0 when the year is in neither (the caller then keeps the montante).
    ''' </summary>
    Friend Function PILIndice(ByVal Anno As Integer) As Single
        Dim Tabella As DataTable = DsStipendi.Tables("IndicePIL")
        If Tabella IsNot Nothing Then
            For Each Riga As DataRow In Tabella.Select("Anno = " & Anno)
                If Not IsDBNull(Riga("IndicePIL")) Then Return CSng(Riga("IndicePIL"))
            Next
        End If
        Dim RigaPIL As DataRow = CAV_IndiciIstat.TabIndicePIL.Rows.Find(Anno)
        If RigaPIL IsNot Nothing AndAlso Not IsDBNull(RigaPIL("IndicePIL")) Then Return CSng(RigaPIL("IndicePIL"))
        Return 0
    End Function

    ''' <summary>
    ''' Contribution rate (percent) used to build the contributory montante: the rate of state
    ''' employees (LavDip_Statali) set at start-up, 33.
    ''' </summary>
    Friend Function AliquotaContribuzione(ByVal Anno As Integer, ByVal Tipo As String) As Single
        Return AliquotaPensioneContributiva
    End Function

    ''' <summary>
    ''' Yearly TFR revaluation rate (percent) for the months from DataIni to DataFin: 1.5 percent a
    ''' year pro rata, plus 75 percent of the rise of the ISTAT index from December of the year
    ''' before to the month of DataFin. Without those two indices the year's InflazioneAnno is used
    ''' pro rata.
    ''' </summary>
    Friend Function TassoInteresse(ByVal DataIni As Date, ByVal DataFin As Date) As Single
        Dim Mesi As Integer = CInt(DateDiff(DateInterval.Month, DataIni, DataFin)) + 1
        If Mesi < 0 Then Mesi = 0
        If Mesi > 12 Then Mesi = 12
        Dim Variazione As Single = 0
        Dim IndiceBase As Single = ValoreIstat(DataFin.Year - 1, 12)
        Dim IndiceFine As Single = ValoreIstat(DataFin.Year, DataFin.Month)
        If IndiceBase > 0 And IndiceFine > 0 Then
            Variazione = (IndiceFine / IndiceBase - 1) * 100
        Else
            Dim Righe() As DataRow = DsStipendi.Tables("IndiciIstat").Select("Anno = " & DataFin.Year)
            If Righe.Length > 0 AndAlso Righe(0).Table.Columns.Contains("InflazioneAnno") AndAlso Not IsDBNull(Righe(0)("InflazioneAnno")) Then
                Variazione = CSng(Righe(0)("InflazioneAnno")) * Mesi / 12
            End If
        End If
        Return CSng(Math.Round(1.5 * Mesi / 12 + 0.75 * Variazione, 4))
    End Function

    ''' <summary>
    ''' Percentage of the pensionable salary for a privileged pension: 80 for the first category;
    ''' otherwise (Categoria 0) the percentage the service months give on the state scale (35 at
    ''' 15 years, 1.8 a year after), at most 80. Stato is set to -1 for negative months.
    ''' </summary>
    Friend Function ImpPercentualePrivilegiata(ByVal Categoria As Integer, ByVal MesiServizio As Integer, ByRef Stato As Integer) As Single
        If Categoria = 1 Then Return 80
        If MesiServizio < 0 Then
            Stato = -1
            Return 0
        End If
        Dim Percentuale As Single = 0
        CalcolaPercentualeRetributivo(MesiServizio, MesiServizio, Percentuale)
        If Percentuale > 80 Then Percentuale = 80
        Return Percentuale
    End Function

#End Region

#Region "Tabelle caricate all'avvio"

    ''' <summary>
    ''' Completes the IRPEF brackets of DsIrpef with the tables GarmeTia holds, for the start dates
    ''' the Irpef archive lacks.
    ''' </summary>
    Friend Sub CaricaDatiTabellaIrpef()
        Dim Tabelle As New GarmeTia.ClsTabelleDati
        For Each Nomi As String() In {New String() {"AliquoteIrpef", "TabAliquoteIrpef"}, New String() {"DateIrpef", "TabDateIrpef"}}
            If DsIrpef.Tables(Nomi(0)) Is Nothing Then
                Dim Vuota As DataTable = If(Nomi(1) = "TabAliquoteIrpef", Tabelle.TabAliquoteIrpef, Tabelle.TabDateIrpef).Clone()
                Vuota.TableName = Nomi(0)
                DsIrpef.Tables.Add(Vuota)
            End If
        Next
        Dim Aliquote As DataTable = DsIrpef.Tables("AliquoteIrpef")
        Dim DateIrpef As DataTable = DsIrpef.Tables("DateIrpef")
        Dim Aggiunte As Boolean = False
        For Each RigaData As DataRow In Tabelle.TabDateIrpef.Rows
            Dim Inizio As Date = CDate(RigaData("DataInizio"))
            If DateIrpef.Select("DataInizio = #" & Inizio.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#").Length > 0 Then Continue For
            CopiaRiga(RigaData, DateIrpef)
            For Each Riga As DataRow In Tabelle.TabAliquoteIrpef.Rows
                If CDate(Riga("DataInizio")) = Inizio Then CopiaRiga(Riga, Aliquote)
            Next
            Aggiunte = True
        Next
        If Not Aggiunte Then Exit Sub
        ' The tables stay ordered by start date (and bracket), as the Irpef queries give them.
        For Each Coppia As Object() In {New Object() {Aliquote, "DataInizio, ImportoFinale"}, New Object() {DateIrpef, "DataInizio"}}
            Dim Tabella As DataTable = CType(Coppia(0), DataTable)
            Dim Valori As New List(Of Object())
            For Each Riga As DataRow In Tabella.Select("", CStr(Coppia(1)))
                Valori.Add(Riga.ItemArray)
            Next
            Tabella.Rows.Clear()
            For Each Valore As Object() In Valori
                Tabella.Rows.Add(Valore)
            Next
        Next
    End Sub

    ''' <summary>
    ''' The motivation codes of ServiziRuolo (read from ArcPensDip into DsCarriera
    ''' TabMotivazione_Archivio) go to DsArchivi TabMotivazione, where TrovaNomeMotivazione looks
    ''' them up, and to DsArcPensDip TabMotivazione, which names the motivation of each row.
    ''' </summary>
    Friend Sub CaricaDatiTabellaMotivazione()
        Dim Origine As DataTable = DsCarriera.Tables("TabMotivazione_Archivio")
        For Each Destinazione As DataTable In {DsArchivi.Tables("TabMotivazione"), DsArcPensDip.Tables("TabMotivazione")}
            For Each Riga As DataRow In Origine.Rows
                If Destinazione.Rows.Find(Riga("CodiceMotivazione")) Is Nothing Then CopiaRiga(Riga, Destinazione)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Adds to Destinazione a row with the values of the columns both tables have.
    ''' </summary>
    Private Sub CopiaRiga(ByVal Riga As DataRow, ByVal Destinazione As DataTable)
        Dim Nuova As DataRow = Destinazione.NewRow
        For Each Colonna As DataColumn In Destinazione.Columns
            If Colonna.Expression = "" AndAlso Riga.Table.Columns.Contains(Colonna.ColumnName) Then Nuova(Colonna) = Riga(Colonna.ColumnName)
        Next
        Destinazione.Rows.Add(Nuova)
    End Sub

    ''' <summary>
    ''' Ceilings of the pensionable pay by year: the contributory ceiling, and the pay bands of
    ''' quota A and quota B (base band, +33%, +66%, +90%) with the yearly rate of each.
    ''' </summary>
    Friend Sub CaricaDatiImportoMassimoPensionabile()
        Dim Anni() As Integer = {2022, 2023, 2024}
        Dim Massimali() As Decimal = {105014D, 113520D, 119650D}
        Dim Basi() As Decimal = {48279D, 52190D, 55008D}
        For i As Integer = 0 To Anni.Length - 1
            Dim Riga As DataRow = DsArchivi.ImportoMassimoPensionabileContributivo.NewRow
            Riga("Anno") = Anni(i)
            Riga("TipoValuta") = "Eu"
            Riga("ImportoBase") = Massimali(i)
            DsArchivi.ImportoMassimoPensionabileContributivo.Rows.Add(Riga)

            Riga = DsArchivi.ImportoMassimoPensionabileQuotaA.NewRow
            Riga("Anno") = Anni(i)
            Riga("TipoValuta") = "Eu"
            Riga("ImportoBase") = Basi(i)
            Riga("PercentualeSuBase") = 2
            Riga("Ulteriore33") = Math.Round(Basi(i) * 1.33D, 2)
            Riga("PercentualeSu33") = 1.5
            Riga("Ulteriore66") = Math.Round(Basi(i) * 1.66D, 2)
            Riga("PercentualeSu66") = 1.25
            Riga("Massimo") = Math.Round(Basi(i) * 1.66D, 2)
            Riga("PercentualeSuMassimo") = 1
            DsArchivi.ImportoMassimoPensionabileQuotaA.Rows.Add(Riga)

            Riga = DsArchivi.ImportoMassimoPensionabileQuotaB.NewRow
            Riga("Anno") = Anni(i)
            Riga("TipoValuta") = "Eu"
            Riga("ImportoBase") = Basi(i)
            Riga("PercentualeSuBase") = 2
            Riga("Ulteriore33") = Math.Round(Basi(i) * 1.33D, 2)
            Riga("PercentualeSu33") = 1.6
            Riga("Ulteriore66") = Math.Round(Basi(i) * 1.66D, 2)
            Riga("PercentualeSu66") = 1.35
            Riga("Ulteriore90") = Math.Round(Basi(i) * 1.9D, 2)
            Riga("PercentualeSu90") = 1.1
            Riga("Massimo") = Math.Round(Basi(i) * 1.9D, 2)
            Riga("PercentualeSuMassimo") = 0.9
            DsArchivi.ImportoMassimoPensionabileQuotaB.Rows.Add(Riga)
        Next
    End Sub

    ''' <summary>
    ''' Fills the requirement tables for each year from DataInizio's year to 2040 and the
    ''' Settaggio table. Early retirement: the contribution months of TrovaMesiRichiestiPensione
    ''' ("Q110"). Old age: the age in months, 67 years (804) from 2019 to 2026, the steps of the
    ''' law before; from 2027 68 years (816), the months ClsDatePensionamento asks past the last
    ''' row, so that a later birth never gets an earlier date. The "Da2011" columns give the
    ''' months added to the 2011 requirement, Aumento the months added to the previous year's.
    ''' </summary>
    Friend Sub CaricaTabellePensione(ByVal DataInizio As Date)
        Dim Vecchiaia As DataTable = DsArchivi.RequisitiPensioneVecchiaia
        Dim Anticipata As DataTable = DsArchivi.RequisitiPensioneAnticipata
        Vecchiaia.Clear()
        Anticipata.Clear()
        Dim Anticipata2011 As Integer = DatiAnagrafe.TrovaMesiRichiestiPensione(#12/31/2011#, "M", "Q110")
        Dim Precedente As Integer = Anticipata2011
        For Anno As Integer = DataInizio.Year To 2040
            Dim MesiEta As Integer
            Select Case Anno
                Case Is <= 2011 : MesiEta = 780
                Case 2012 : MesiEta = 792
                Case 2013 To 2015 : MesiEta = 795
                Case 2016 To 2018 : MesiEta = 799
                Case 2019 To 2026 : MesiEta = 804
                Case Else : MesiEta = 816
            End Select
            Dim MesiDonna As Integer = If(Anno <= 2011, 732, MesiEta)
            Dim Riga As DataRow = Vecchiaia.NewRow
            Riga("Anno") = Anno
            Riga("AnniUomo") = MesiEta \ 12
            Riga("MesiUomo") = MesiEta Mod 12
            Riga("AnniDonnaPub") = MesiDonna \ 12
            Riga("MesiDonnaPub") = MesiDonna Mod 12
            Riga("MesiUomoTotale") = MesiEta
            Riga("MesiUomoDa2011") = MesiEta - 780
            Riga("MesiDonnaTotalePub") = MesiDonna
            Riga("MesiDonnaDa2011") = MesiDonna - 732
            Vecchiaia.Rows.Add(Riga)

            Dim DataAnno As Date = DateSerial(Anno, 1, 1)
            Dim MesiUomo As Integer = DatiAnagrafe.TrovaMesiRichiestiPensione(DataAnno, "M", "Q110")
            MesiDonna = DatiAnagrafe.TrovaMesiRichiestiPensione(DataAnno, "F", "Q110")
            Riga = Anticipata.NewRow
            Riga("Anno") = Anno
            Riga("Anno_A") = Anno
            Riga("AnniUomo_A") = MesiUomo \ 12
            Riga("MesiUomo_A") = MesiUomo Mod 12
            Riga("AnniDonna_A") = MesiDonna \ 12
            Riga("MesiDonna_A") = MesiDonna Mod 12
            Riga("MesiUomoTotale_A") = MesiUomo
            Riga("MesiUomoDa2011_A") = MesiUomo - Anticipata2011
            Riga("MesiDonnaTotale_A") = MesiDonna
            Riga("MesiDonnaDa2011_A") = MesiDonna - Anticipata2011
            Riga("Aumento") = MesiUomo - Precedente
            Anticipata.Rows.Add(Riga)
            Precedente = MesiUomo
        Next

        Dim Settaggio As DataTable = DsArchivi.Settaggio
        Settaggio.Clear()
        For Each Voce As String() In {New String() {"CartellaArchivi", "Cartella", CartellaArchivi},
                                      New String() {"DatabaseArcPensDip", "Mdb", DatabaseArcPensDip},
                                      New String() {"DatabaseIrpef", "Mdb", DatabaseIrpef},
                                      New String() {"DatabaseStipendi", "Mdb", DatabaseStipendi},
                                      New String() {"FlagSalvaAlluscita", "Flag", FlagSalvaAlluscita},
                                      New String() {"FlagSettoreLavoro", "Flag", FlagSettoreLavoro}}
            Dim Riga As DataRow = Settaggio.NewRow
            Riga("Nome") = Voce(0)
            Riga("NomiStringhe") = Voce(0)
            Riga("Tipo") = Voce(1)
            Riga("Dati") = Voce(2)
            Settaggio.Rows.Add(Riga)
        Next
    End Sub

#End Region

#Region "Conversioni"

    Private Function Testo(ByVal Valore As Object) As String
        If IsDBNull(Valore) OrElse Valore Is Nothing Then Return ""
        Return CStr(Valore).Trim
    End Function

    Private Function Numero(ByVal Valore As Object, ByVal Predefinito As Integer) As Integer
        If IsDBNull(Valore) OrElse Valore Is Nothing OrElse Not IsNumeric(Valore) Then Return Predefinito
        Return CInt(Valore)
    End Function

    Private Function TestoData(ByVal Valore As Object) As String
        If IsDBNull(Valore) OrElse CDate(Valore) <= DataErrataP Then Return ""
        Return CDate(Valore).ToShortDateString
    End Function

    ''' <summary>
    ''' 1/1/1900 and earlier mean "not given" and are stored as null.
    ''' </summary>
    Private Function ValoreData(ByVal Data As Date) As Object
        If Data <= DataErrataP Then Return DBNull.Value
        Return Data
    End Function

    ''' <summary>
    ''' Writes Valore into the column when the table has it, cutting text to the column length.
    ''' </summary>
    Private Sub Imposta(ByVal Riga As DataRow, ByVal Colonna As String, ByVal Valore As Object)
        If Not Riga.Table.Columns.Contains(Colonna) Then Exit Sub
        If Valore Is Nothing Then Valore = DBNull.Value
        Dim Lunghezza As Integer = Riga.Table.Columns(Colonna).MaxLength
        If TypeOf Valore Is String AndAlso Lunghezza > 0 AndAlso CStr(Valore).Length > Lunghezza Then Valore = CStr(Valore).Substring(0, Lunghezza)
        Riga(Colonna) = Valore
    End Sub

#End Region

End Module
