' Finds the tax bracket in force on a date and turns it into annual tax or an average rate, loads
' the tax tables from an OleDb database into a DataSet, and shows errors in a message box. Both
' calculations take the latest DataInizio not after the date, then the last bracket row of that
' period whose ImportoIniziale is not above the amount. They therefore depend on the tables being
' sorted the way CaricaDsIrpef's queries sort them. Range errors come back through the ByRef
' message argument, though an absent row makes Last() throw.
Imports System.Data.OleDb
Module VbFunzioni_Tasse
    Friend Const ValoreErratoP As Integer = -2000
    Friend Const DataErrataP As Date = #1/1/1900#
    Friend RegApplicazione As String = ""

    ''' <summary>
    ''' The Posizione prefix falls back to a generic label when empty, and the box is titled with
    ''' the module's RegApplicazione.
    ''' </summary>
    Friend Sub MostraErrore_Tasse(ByVal ex As Exception, ByVal Posizione As String, Optional ByVal NomeFunzione As String = "")
        Dim Msg As String = ""
        If Posizione = "" Then
            Msg = "Errore Generico "
        Else
            Msg = Posizione & vbCrLf & "ERRORE: "
        End If
        MsgBox(Msg & ex.Message & vbCrLf & NomeFunzione, MsgBoxStyle.Critical, RegApplicazione)
    End Sub

    ''' <summary>
    ''' Tax = ImpostaMassima of the bracket + (amount − bracket start) × Percentuale / 100. For
    ''' example, 20000 in a bracket starting at 15000 with ImpostaMassima 3450 and 27% gives 3450 +
    ''' 1350 = 4800. _Percmax returns the bracket rate.
    ''' </summary>
    Friend Function Importo_Irpef(_DataCalcolo As Date, _ImponibileLordo As Decimal, _TabDateIrpef As DataTable, _TabPercIrpef As DataTable, ByRef _Percmax As Single,
                                  ByRef _MessaggioErrore As String, Optional ByVal _ValoreErrato As Integer = -1) As Decimal
        '' ritorna il valore dell'Irpef ANNUO 
        _Percmax = -1
        ' The message is cleared so it only reflects this call; _Percmax stays -1 on both early
        ' returns.
        _MessaggioErrore = ""

        Dim ImportoIrpef As Decimal
        Dim ImponibileLordo As Decimal = _ImponibileLordo

        ' A non-positive amount or a year before 1980 returns _ValoreErrato as the tax; an empty
        ' date table returns 0.
        If _ImponibileLordo <= 0 Or _DataCalcolo.Year < 1980 Then
            _Percmax = -1
            Return _ValoreErrato
        ElseIf _TabDateIrpef.Rows.Count = 0 Then  ' non ci sono dati per la regione
            Return 0
        End If

        Dim StImporto As String
        StImporto = ImponibileLordo.ToString
        ' The amount goes into a DataTable.Select expression, which needs a dot as decimal
        ' separator whatever the current culture writes.
        StImporto = Replace(StImporto, ",", ".")

        Dim _GiornoFiltro As Integer = _DataCalcolo.Day

        ' Select date literals are #MM/dd/yyyy#, hence the invariant culture. Last() gives the
        ' latest period start only if rows are in ascending date order, and throws if no period
        ' starts on or before the date.
        Dim FiltroData As String = "DataInizio <= #" & _DataCalcolo.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        Dim m_dr = _TabDateIrpef.Select(FiltroData)
        Dim DataInizio As Date = m_dr.Last()("DataInizio")


        Dim Filtro As String = "datainizio = #" & DataInizio.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and ImportoIniziale <= " & StImporto & ""
        ' cerca perc max e il 
        m_dr = _TabPercIrpef.Select(Filtro)
        ' The last row with ImportoIniziale <= amount is the highest bracket reached only when
        ' rows are ordered by date and ImportoFinale, as CaricaDsIrpef loads them.
        Dim ImportoFinale As Decimal = m_dr.Last()("ImportoFinale")
        Dim ImportoInizialeFascia As Decimal = m_dr.Last()("importoiniziale")
        _Percmax = m_dr.Last()("Percentuale")
        Dim ImportoMassimoFamiglia As Decimal = m_dr.Last()("ImpostaMassima")

        ' An amount outside the bracket only sets the message; the tax is still computed and
        ' returned.
        If ImportoInizialeFascia > ImponibileLordo Or ImportoFinale < ImponibileLordo Then
            _MessaggioErrore = "Calcolo Irpef:  Errore nel calcolo dell'Irpef "
            ' ie errore
        End If
        ImportoIrpef = ImportoMassimoFamiglia + ((ImponibileLordo - ImportoInizialeFascia) * _Percmax / 100)

        Return ImportoIrpef
    End Function

    ''' <summary>
    ''' Same period and bracket lookup as Importo_Irpef, but the tax is returned as an average
    ''' percentage of _Importo in _PercMed, and the function result is always 0. The message is not
    ''' cleared first, and _PercMed is left unchanged on the early returns.
    ''' </summary>
    Friend Function PercMaxsuIrpef(_DataCalcolo As Date, _Importo As Decimal, _TabDateIrpef As DataTable, _TabAliquoteIrpef As DataTable, ByRef _PercMed As Single,
                                   ByRef _MessaggioErrore As String, Optional ByVal _ValoreErrato As Integer = -1) As Decimal
        Dim Ritorno As Decimal = 0
        If _TabDateIrpef.Rows.Count = 0 Then  ' non ci sono dati per la regione
            Return 0
        End If

        Dim StImporto As String
        StImporto = _Importo.ToString
        StImporto = Replace(StImporto, ",", ".")

        Dim _GiornoFiltro As Integer = _DataCalcolo.Day

        Dim FiltroData As String = "DataInizio <= #" & _DataCalcolo.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        Dim m_dr = _TabDateIrpef.Select(FiltroData)
        Dim DataInizio As Date = m_dr.Last()("DataInizio")


        Dim Filtro As String = "datainizio = #" & DataInizio.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and ImportoIniziale <= " & StImporto & ""
        ' cerca perc max e il 
        m_dr = _TabAliquoteIrpef.Select(Filtro)
        Dim ImportoFinale As Decimal = m_dr.Last()("ImportoFinale")
        Dim ImportoInizialeFascia As Decimal = m_dr.Last()("importoiniziale")
        Dim Percmax As Single = m_dr.Last()("Percentuale")
        Dim ImportoMassimoFamiglia As Decimal = m_dr.Last()("ImpostaMassima")

        ' Here an amount outside the bracket stops the calculation and returns 0.
        If ImportoInizialeFascia > _Importo Or ImportoFinale < _Importo Then
            _MessaggioErrore = "Percentuale Max su Irpef - Errore nel calcolo "
            Return 0
            ' ie errore
        End If

        Dim Appo As Decimal
        Appo = _Importo - ImportoInizialeFascia
        Dim ImpoGiorn As Decimal

        ' Appo passes through Single, so the bracket part keeps only about seven significant
        ' digits before ImpostaMassima is added.
        ImpoGiorn = (CDec(CSng(Appo) * Percmax / 100) + ImportoMassimoFamiglia)  ' come imposta giornaliera


        If _Importo > 0 Then
            ' With the figures above, 4800 × 100 / 20000 gives 24.
            _PercMed = (ImpoGiorn * 100) / _Importo
        Else
            _PercMed = 0
        End If

        Return Ritorno


    End Function

    ''' <summary>
    ''' Fills DsIrpef in two independent blocks, each closing the connection when done. Fill adds
    ''' rows to a table already in the DataSet, so loading twice into the same DataSet repeats rows.
    ''' </summary>
    Friend Sub CaricaDsIrpef(CnArcIrpef As OleDbConnection, DsIrpef As DataSet)
        'Aliquote IRPEF
        'Pensione Minima
        'Detrazioni

        Dim CmdString As String = String.Empty
        ' Sorted by Datainizio then ImportoFinale, the order the Last()-based bracket lookups
        ' need.
        CmdString = "SELECT * From IRPEF ORDER BY Datainizio,ImportoFinale"

        Dim DatCmd = New OleDbCommand(CmdString, CnArcIrpef)
        Dim DatTab As New OleDbDataAdapter(DatCmd)

        CmdString = "SELECT DISTINCT Datainizio From IRPEF ORDER BY Datainizio"
        Dim DatCmdAppRev = New OleDbCommand(CmdString, CnArcIrpef)
        Dim DatTabApprev As New OleDbDataAdapter(DatCmdAppRev)

        CmdString = "Select * from NotaxFamiglia"
        Dim DatCmdApp = New OleDbCommand(CmdString, CnArcIrpef)
        Dim DatTabNoTax As New OleDbDataAdapter(DatCmdApp)

        CmdString = "SELECT DISTINCT Datainizio From Riduzioni  ORDER BY Datainizio"
        Dim DatCmdAppR = New OleDbCommand(CmdString, CnArcIrpef)
        Dim DatTabAppR As New OleDbDataAdapter(DatCmdAppR)

        CmdString = "SELECT Riduzioni.*, TipoRiduzioni.NomeRiduzione FROM Riduzioni , TipoRiduzioni where Riduzioni.CodiceRiduzione = TipoRiduzioni.CodiceRiduzione;"
        Dim DatCmdAppRi = New OleDbCommand(CmdString, CnArcIrpef)
        Dim DatTabApppRi As New OleDbDataAdapter(DatCmdAppRi)

        '' IRPEF REGIONALE
        CmdString = "SELECT * From IrpefRegionale   ORDER BY Datainizio,ImportoFinale"

        Dim DatCmdRegione = New OleDbCommand(CmdString, CnArcIrpef)
        Dim DatTabRegione As New OleDbDataAdapter(DatCmdRegione)

        ' Unlike the other period lists, this query has no ORDER BY, so its row order is whatever
        ' the provider returns.
        CmdString = "SELECT  DISTINCT codiceregione, Datainizio From IRPEFregionale "
        Dim DatCmdAppRevRegione = New OleDbCommand(CmdString, CnArcIrpef)
        Dim DatTabApprevRegione As New OleDbDataAdapter(DatCmdAppRevRegione)

        CmdString = "SELECT  * From PensioneMinima"
        Dim DatCmdPensMin = New OleDbCommand(CmdString, CnArcIrpef)
        Dim DatTabPensMin As New OleDbDataAdapter(DatCmdPensMin)

        Try
            ' The connection is opened only if closed, but the Finally closes it either way, even
            ' if the caller had it open.
            If CnArcIrpef.State = ConnectionState.Closed Then
                CnArcIrpef.Open()
            End If

            ' If one Fill fails, the later ones in the same block are skipped and the error is
            ' shown. The tables already filled stay.
            DatTab.Fill(DsIrpef, "AliquoteIrpef")
            DatTabApprev.Fill(DsIrpef, "DateIrpef")
            DatTabNoTax.Fill(DsIrpef, "NoTaxFamiglia")
            DatTabAppR.Fill(DsIrpef, "DateRiduzioni")
            DatTabApppRi.Fill(DsIrpef, "Qriduzioni")
            DatTabRegione.Fill(DsIrpef, "IrpefRegione")
            DatTabApprevRegione.Fill(DsIrpef, "DateIrpefRegione")
            DatTabPensMin.Fill(DsIrpef, "PensioneMinima")
        Catch ex As Exception
            MostraErrore_Tasse(ex, "Caricamento tabelle Irpef", "CaricaDsIrpef")

        Finally
            CnArcIrpef.Close()
        End Try


        ' carica tab detrazioni
        CmdString = "SELECT  *  From DetrazioniMoglie  ORDER BY Datainizio,ImportoFinale"

        Dim DatCmdMoglie = New OleDbCommand(CmdString, CnArcIrpef)
        Dim DatTabMoglie As New OleDbDataAdapter(DatCmdMoglie)

        CmdString = "SELECT DISTINCT Datainizio From Detrazionimoglie  ORDER BY Datainizio"
        Dim DatCmdAppRevDetMogl = New OleDbCommand(CmdString, CnArcIrpef)
        Dim DatTabAppRevDetMogl As New OleDbDataAdapter(DatCmdAppRevDetMogl)


        CmdString = "SELECT  *  From DetrazioniFigli  ORDER BY Datainizio,ImportoFinale"

        Dim DatCmdFigli = New OleDbCommand(CmdString, CnArcIrpef)
        Dim DatTabFigli As New OleDbDataAdapter(DatCmdFigli)

        CmdString = "SELECT DISTINCT Datainizio From Detrazionifigli  ORDER BY Datainizio"
        Dim DatCmdAppRevDetFigli = New OleDbCommand(CmdString, CnArcIrpef)
        Dim DatTabAppRevDetFigli As New OleDbDataAdapter(DatCmdAppRevDetFigli)

        CmdString = "SELECT  *  From Detrazionialtrifamiliari  ORDER BY Datainizio,ImportoFinale"

        Dim DatCmdAltriFam = New OleDbCommand(CmdString, CnArcIrpef)
        Dim DatTabAltriFam As New OleDbDataAdapter(DatCmdAltriFam)


        CmdString = "SELECT DISTINCT Datainizio From Detrazionialtrifamiliari  ORDER BY Datainizio"
        Dim DatCmdAppRevFamAltri = New OleDbCommand(CmdString, CnArcIrpef)
        Dim DatTabAppRevDFamAltri As New OleDbDataAdapter(DatCmdAppRevFamAltri)

        Try
            ' Opened without a state check because the first block's Finally has just closed it.
            ' This block runs even when the first one failed.
            CnArcIrpef.Open()
            DatTabMoglie.Fill(DsIrpef, "DetrazioniMoglie")
            DatTabAppRevDetMogl.Fill(DsIrpef, "DateDetrazioniMoglie")
            DatTabFigli.Fill(DsIrpef, "DetrazioniFigli")
            DatTabAppRevDetFigli.Fill(DsIrpef, "DateDetrazioniFigli")


            DatTabAltriFam.Fill(DsIrpef, "DetrazioniAltriFam")
            DatTabAppRevDFamAltri.Fill(DsIrpef, "DateDetrazioniAltriFam")
        Catch ex As Exception
            MostraErrore_Tasse(ex, "Caricamento tabelle Detrazioni", "CaricaDsIrpef")

        Finally
            CnArcIrpef.Close()
        End Try
    End Sub


End Module
