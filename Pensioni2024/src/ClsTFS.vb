''' <summary>
''' Estimates the TFS severance from the salary of the month of DataTFS and the count of valid
''' years, then copies the results into a table the caller passes. Before CalcolaTFS runs, DataTFS
''' and AnniValidi must be set and the four input tables must hold rows. CalcolaTFS keeps its
''' results in private fields and sets VbAvvioPensione.FlagCalcolaBuonuscita to 2.
''' AggiornaTabellaTFS then turns those fields into one row and sets the flag to 1, so a repeat call
''' adds nothing. The constructor builds the columns of Tab_TFS, and CalcolaTFS empties that table
''' on each run.
''' </summary>
Public Class ClsTFS

    ''' <summary>
    ''' CalcolaTFS checks only that these two tables have at least one row each; it reads no values
    ''' from them.
    ''' </summary>
    Friend Tab_DatiCalcolati As New DataTable
    Friend Tab_Date_Calcolate As New DataTable
    ''' <summary>
    ''' The summary table is matched on DataCorrente and is used for dates up to 1995; the monthly
    ''' table is matched on the Anno and Mese of DataTFS.
    ''' </summary>
    Friend Tab_RiepilogoImportiStipendi As New DataTable
    Friend Tab_ImportiStipendiMensili As New DataTable
    Friend Tab_TFS As New DataTable

    Private AnniBuonuscita As Integer
    Private AnniPreruoloRiscattati As Integer
    Private AnniRuolo As Integer
    Private MesiConvenzionali As Integer
    Private ImpBuonuscitaAnniRuolo As Decimal
    Private ImpStipendioBase As Decimal
    Private ImpStipendioUtile As Decimal
    Private ImpStipendioRiferimento As Decimal
    Private ImpIISBuonuscita As Decimal
    Private ImpIISNettoBuonuscita As Decimal
    Private ImpBuonuscitaLorda As Decimal
    Private ImpTotaleLordo As Decimal
    Private ImpTotaleNettoPerBuonuscita As Decimal
    Private ImpMesiConvenzionali As Decimal
    Private ImpPerEsenzione As Decimal
    Private ImpEsente As Decimal
    Private ImpPerRiduzione As Decimal
    Private ImpRiduzione As Decimal
    Private ImpTotaleRiduzione As Decimal
    Private ImpStipRifermento As Decimal
    Private ImponibileIrpef As Decimal
    Private PercIrpefBuon As Single
    Private ImpIpefBuon As Decimal
    Private ImpNettoBuon As Decimal
    Private ImpTotaleBuon As Decimal
    Private ImpTFSLordo_2011

    Friend DataTFS As Date = Date.MinValue
    Friend RigaDatiCalcolati As DataRow
    Friend RigaDatiCarriera As DataRow
    Friend DataCalcoloTFS As Date = Date.MinValue
    ''' <summary>
    ''' Stays -1 until it is set, and CalcolaTFS returns False for any value below 1.
    ''' </summary>
    Friend AnniValidi As Integer = -1
    Friend TipoCalcoloTFS_TFR As String = ""
    Friend DataImmissione As Date = Date.MinValue

    Sub New()
        '--  Crea la tabella che conterrà la Buonuscita
        CreaTabellaTab_TFS()
    End Sub

    Friend Function CalcolaTFS() As Boolean
        '-- Calcola la buonuscita
        On Error GoTo L0

        Tab_TFS.Clear()
        ' Reset first, so a run that stops early never looks finished; only the success path at
        ' the end sets it to 2.
        VbAvvioPensione.FlagCalcolaBuonuscita = 0


        If Tab_DatiCalcolati.Rows.Count <= 0 Then
            VBGenerali.MsgBar("Nessuna carriera. Impossibile calcolare la buonuscita", 0)
            Return False
        End If
        If Tab_Date_Calcolate.Rows.Count <= 0 Then
            VBGenerali.MsgBar("Nessuna Data TFR/TFR calcolata. Impossibile calcolare la buonuscita", 0)
            Return False
        End If

        If AnniValidi < 1 Then Return False


        Dim ImpTrattamentoBuon As Decimal = 0
        ' DataTable filter expressions read #-delimited dates as month/day/year, so the date is
        ' formatted with the invariant culture whatever the machine's locale is.
        Dim FiltroDataStipendio As String = "DataCorrente = #" & DataTFS.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        Dim qWRiep() As DataRow = Tab_RiepilogoImportiStipendi.Select(FiltroDataStipendio)

        FiltroDataStipendio = "Anno = " & DataTFS.Year & " and mese =" & DataTFS.Month & ""
        Dim qDett() As DataRow = Tab_ImportiStipendiMensili.Select(FiltroDataStipendio)

        ' Stops when both lookups are empty or qDett is empty. qDett(0) is read for any date after 1995 and,
        ' for the IIS, before 1 July 2003; qWRiep(0) is read only up to 31 December 1995.
        If qWRiep.Length = 0 And qDett.Length = 0 Then Return False
        If qDett.Length = 0 Then Return False

        '--  Importo della I.I.S.
        Dim ContingenzaMensile As Decimal = 0
        ' Annual IIS: a monthly Contingenza of 50 gives 600. From 1 July 2003 on it stays 0.
        If DataTFS < DateSerial(2003, 7, 1) Then ContingenzaMensile = qDett(0)("Contingenza") * 12

        Dim StipendioMensile As Decimal = 0
        If DataTFS > #12/31/1995# Then
            StipendioMensile = qDett(0)("Totale") - ContingenzaMensile
        Else
            StipendioMensile = qWRiep(0)("Totale") - ContingenzaMensile
        End If


        '--  Stipendio Annuo utile per il calcolo del Capitale
        Dim ImpStipendioBase As Decimal = StipendioMensile * 12

        AnniBuonuscita = AnniValidi

        Dim MesiPrerruoloRiscattati = 0

        MesiPrerruoloRiscattati = VbCarriera.MesiPreruoloBuon()
        ' The assignment to an Integer rounds to the nearest even number: 30 valid years and 18
        ' redeemed months give 30 - 1.5 = 28.5, which is stored as 28.
        AnniRuolo = AnniValidi - MesiPrerruoloRiscattati / 12


        ' Yearly amount per year of service: 80% of the base plus 80% of 60% of the IIS, times
        ' 13/12. With a base of 16800 and an IIS of 600: (13440 + 288) × 13 / 12 = 14872.
        Dim ImpResultTFS As Decimal = ((ImpStipendioBase * 0.8) + (ContingenzaMensile * 0.6 * 0.8)) * 13 / 12

        '--  Determina la BUONUSCITA per anni di ruolo
        Dim ImpBuonuscitaRuolo As Decimal = ImpResultTFS * AnniValidi / 12
        ' Counts AnniRuolo only. With the figures above: 14872 × 28 / 12 ≈ 34701.33, which is
        ' stored as the BuonuscitaAnniRuolo value, while the gross amount uses all 30 years:
        ' 37180.
        Dim ImpBuonuscitaPreruolo As Decimal = ImpResultTFS * AnniRuolo / 12

        '--  Determina la BUONUSCITA per anni di preruolo riscattati
        Dim ImpBuonuscitaRiscatti As Decimal

        ' Integer division truncates, so 18 months give 1 year.
        AnniPreruoloRiscattati = MesiPrerruoloRiscattati \ 12
        Me.ImpStipendioBase = ImpStipendioBase
        Me.ImpStipendioUtile = ImpResultTFS
        Me.ImpBuonuscitaAnniRuolo = ImpBuonuscitaPreruolo
        Me.ImpIISBuonuscita = ContingenzaMensile
        ' The IIS share alone, scaled by the same factors: 600 × 0.48 × 13 / 12 = 312.
        Me.ImpIISNettoBuonuscita = ContingenzaMensile * 0.6 * 0.8 * 13 / 12
        ImpTrattamentoBuon = ImpBuonuscitaRuolo - ImpBuonuscitaRiscatti
        ImpBuonuscitaLorda = ImpTrattamentoBuon

        ImpTotaleLordo = ImpResultTFS
        ImpTotaleNettoPerBuonuscita = ImpResultTFS
        ImpBuonuscitaLorda = ImpTrattamentoBuon
        VbAvvioPensione.FlagCalcolaBuonuscita = 2
        Return True

' Any run-time error jumps here, and Resume Next carries on from the statement after the one that
' failed, so the function can still reach Return True.
L0:
        Select Case Err()
            Case Else
                Dim ErroreGrave As String = "Errore # " & Str(Err.Number) & " generato da " & Err.Source & Chr(13) & Err.Description
        End Select
        Resume Next
    End Function

    Friend Function AggiornaTabellaTFS(ByRef TabellaDatiTFS As DataTable) As Boolean

        Try

            ' A flag of 1 means this calculation's row was already added, so the function returns
            ' at once. With 0 only the message is shown, and the row is still built from the
            ' fields.
            If VbAvvioPensione.FlagCalcolaBuonuscita = 0 Then
                VBGenerali.MsgBar("La buonuscita non è stata calcolata, calcolo solo TFR", 0)

            ElseIf VbAvvioPensione.FlagCalcolaBuonuscita = 1 Then
                VBGenerali.MsgBar("La buonuscita non è stata calcolata, calcolo solo TFR", 0)
                Return True
            End If

            Dim Riga As DataRow
            Riga = TabellaDatiTFS.NewRow
            Riga("CodiceDipende") = VbAvvioPensione.DatiAnagrafe.CodiceDipende
            ' Column lookup by name ignores case when names are unique, so "totalelordo" and
            ' "Stipendiobase" match TotaleLordo and StipendioBase in a table laid out like
            ' Tab_TFS.
            With Riga
                .Item("DataTFS") = VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR.DataCalcoloTFS
                .Item("AnniTFS") = AnniBuonuscita
                .Item("AnniRuolo") = AnniRuolo
                .Item("AnniPreruoloRiscattati") = AnniPreruoloRiscattati
                .Item("Stipendiobase") = ImpStipendioBase
                .Item("StipendioUtile") = ImpStipendioUtile
                .Item("BuonuscitaAnniRuolo") = ImpBuonuscitaAnniRuolo

                .Item("IISBuonuscita") = ImpIISBuonuscita
                .Item("IISNettoBuonuscita") = ImpIISNettoBuonuscita

                .Item("totalelordo") = ImpTotaleLordo
                .Item("TotaleNettoPerBuonuscita") = ImpTotaleNettoPerBuonuscita
                .Item("BuonuscitaLorda") = ImpBuonuscitaLorda
            End With
            TabellaDatiTFS.Rows.Add(Riga)
            ' After this, a repeat call stops at the flag check.
            VbAvvioPensione.FlagCalcolaBuonuscita = 1

        Catch ex As Exception
            ' Errors, such as a missing column, are shown, but True is still returned.
            VBGenerali.MostraErrore(ex, "Aggiorna tabella TFS", "")
        End Try
        '''Ritorna alla funzione chiamante poichè è stata utilizzata anche per il corrispettivo TFR.
        Return True
    End Function

    Private Sub CreaTabellaTab_TFS()
        With Tab_TFS
            .Columns.Add("CodiceDipende", System.Type.GetType("System.String"))
            .Columns.Add("DataTFS", System.Type.GetType("System.DateTime"))
            .Columns.Add("AnniTFS", System.Type.GetType("System.Int16"))
            .Columns.Add("AnniPreruoloRiscattati", System.Type.GetType("System.Int16"))
            .Columns.Add("AnniRuolo", System.Type.GetType("System.Int16"))
            .Columns.Add("MesiConvenzionali", System.Type.GetType("System.Int16"))
            .Columns.Add("StipendioBase", System.Type.GetType("System.Decimal"))
            .Columns.Add("StipendioUtile", System.Type.GetType("System.Decimal"))
            .Columns.Add("StipendioRiferimento", System.Type.GetType("System.Decimal"))
            .Columns.Add("IISBuonuscita", System.Type.GetType("System.Decimal"))
            .Columns.Add("IISNettoBuonuscita", System.Type.GetType("System.Decimal"))

            .Columns.Add("BuonuscitaLorda", System.Type.GetType("System.Decimal"))
            .Columns.Add("BuonuscitaAnniRuolo", System.Type.GetType("System.Decimal"))

            .Columns.Add("TotaleLordo", System.Type.GetType("System.Decimal"))
            .Columns.Add("TotaleNettoPerBuonuscita", System.Type.GetType("System.Decimal"))
            .Columns.Add("ImportoMesiConvenzionali", System.Type.GetType("System.Decimal"))

            .Columns.Add("ImportoPerEsenzione", System.Type.GetType("System.Decimal"))
            .Columns.Add("ImportoEsente", System.Type.GetType("System.Decimal"))
            .Columns.Add("ImportoPerRiduzione", System.Type.GetType("System.Decimal"))
            .Columns.Add("ImportoRiduzione", System.Type.GetType("System.Decimal"))
            .Columns.Add("ImportoTotaleRiduzione", System.Type.GetType("System.Decimal"))
            .Columns.Add("StipRiferimento", System.Type.GetType("System.Decimal"))

            .Columns.Add("ImponibileIrpef", System.Type.GetType("System.Decimal"))
            .Columns.Add("PercIrpefBuon", System.Type.GetType("System.Single"))
            .Columns.Add("ImportoIrpefBuon", System.Type.GetType("System.Decimal"))
            .Columns.Add("ImportoNettoBuon", System.Type.GetType("System.Decimal"))
            .Columns.Add("ImportoTotaleBuon", System.Type.GetType("System.Decimal"))
            .Columns.Add("QuotaAnnoTotale", System.Type.GetType("System.Decimal"))
            .Columns.Add("ImportoTotaleNetto_TFR_TFS", System.Type.GetType("System.Decimal"))
        End With

    End Sub

End Class
