' Works out the pay, allowance and tax-deduction amounts for a job code at a given date, for the
' pension calculation. Most amount functions turn the job code into a pay level through
' LivelloStipendio and then filter a table of the shared DsStipendi or DsIrpef data set by year,
' level and start date. Each takes the last matching row in ascending start-date order, which is
' the rate in force on that date. The two deduction functions read their bracket tables from the
' CnIrpef connection on every call and split the yearly amounts into monthly ones. They also read
' family counts from DatiAnagrafe, so those must be filled before they are called.
Imports System.Data.OleDb


Module VBLeggeImporti
    ''' <summary>
    ''' Job codes passed as Mansione or CodiceMansione to every function below; the lookups use them
    ''' as keys into the TabMansione table. Values 15, 22, 28 and 29 have no constant here.
    ''' </summary>
    Friend Const Ausil = 1
    Friend Const AssAm = 2
    Friend Const RespAm = 3
    Friend Const Mater = 4
    Friend Const Eleme = 5
    Friend Const Diplo = 6
    Friend Const Media = 7
    Friend Const Secon = 8
    Friend Const Conse = 9
    Friend Const Diret = 10
    Friend Const Presi = 11
    Friend Const DSGA = 12
    Friend Const DirigSco = 13
    Friend Const AltraAmm = 14

    Friend Const EnteLoc = 16
    Friend Const AssTe = 17
    Friend Const GuardaRob = 18
    Friend Const AiutCuoco = 19
    Friend Const Inferm = 20
    Friend Const Cuoc = 21

    Friend Const ColServ = 23
    Friend Const CoordAm = 24

    Friend Const DocRelELe = 25
    Friend Const DocRelMed = 26
    Friend Const DocRelSup = 27

    Friend Const SetPub = 30
    Friend Const SetPri = 31
    Friend Const SetAut = 32

    ''' <summary>
    ''' Gives the function increase for DataCalcolo up to 31/12/1995 and zero after that. It
    ''' multiplies a fixed amount per job group by Conta, so RespAm with Conta 2 gives 36000 * 2 =
    ''' 72000. A Conta of 0, or a job code not in the list, gives 0.
    ''' </summary>
    Public Function ImpAumentiFunz(ByVal DataCalcolo As Date, ByVal Mansione As Integer, ByVal Conta As Byte) As Decimal

        ' Long keeps the product with the Byte count in integer arithmetic before it is widened to
        ' Decimal on return.
        Dim ImportoFinale As Long
        If DataCalcolo > #12/31/1995# Then Return 0
        If Conta = 0 Then Return 0
        Select Case Mansione
            Case Ausil, ColServ
                ImportoFinale = 12000
            Case AssAm, AssTe
                ImportoFinale = 24000
            Case RespAm
                ImportoFinale = 36000
            Case Mater, Eleme, DocRelELe
                ImportoFinale = 36000
            Case Diplo
                ImportoFinale = 36000
            Case Media
                ImportoFinale = 48000
            Case Secon, DocRelMed, DocRelSup
                ImportoFinale = 48000
            Case Conse
                ImportoFinale = 60000
            Case Diret, Presi
                ImportoFinale = 132000   '120000+(12000)
            Case Else
                Return 0
        End Select
        Return ImportoFinale * Conta
    End Function

    ''' <summary>
    ''' Gives the salary increase for dates up to 31/12/1995, as a fixed amount per job group times
    ''' Conta. It has no Case Else, so an unlisted code leaves ImportoFinale at 0 and the result is
    ''' 0. The parameter chiamante is not read.
    ''' </summary>
    Public Function ImpAumentiStip(ByVal DataCalcolo As Date, ByVal Mansione As Integer, ByVal Conta As Byte, Optional ByVal chiamante As Integer = 0) As Decimal

        Dim ImportoFinale As Long
        If DataCalcolo > #12/31/1995# Then Return 0
        Select Case Mansione
            Case Ausil, ColServ
                ImportoFinale = 216000
            Case AssAm, AssTe
                ImportoFinale = 264000
            Case RespAm
                ImportoFinale = 324000
            Case Mater, Eleme
                ImportoFinale = 324000
            Case Diplo
                ImportoFinale = 324000
            Case Media
                ImportoFinale = 324000
            Case Secon
                ImportoFinale = 384000
            Case Conse
                ImportoFinale = 528000
            Case Diret, Presi, DirigSco
                ImportoFinale = 600000
        End Select

        Return ImportoFinale * Conta
    End Function
    ''' <summary>
    ''' Maps a job code to its rank in the increase scales, from 1 for the lowest group to 9 for the
    ''' top one. Codes outside the listed groups give -1. DataCalcolo is not used.
    ''' </summary>
    Public Function PosizMansione(ByVal Mansione As Integer, ByVal DataCalcolo As Date) As Integer

        Select Case Mansione
            Case Ausil, ColServ
                Return 1
            Case AssAm, AssTe
                Return 2
            Case RespAm
                Return 3
            Case Mater, Eleme
                Return 4
            Case Diplo
                Return 5
            Case Media
                Return 6
            Case Secon
                Return 7
            Case Conse
                Return 8
            Case Diret, Presi, DirigSco
                Return 9
            Case DSGA
                Return Diret
            Case Else
                Return -1
        End Select
    End Function
    ''' <summary>
    ''' The DSGA rule comes first, so from 31/12/2002 it returns 647.79 whatever the other checks
    ''' would give. Before that date a DSGA code falls through to the date range like any other
    ''' code.
    ''' </summary>
    Public Function ImportiFissi(ByVal Mansione As Integer, ByVal DataCalcolo As Date) As Decimal
        If Mansione = DSGA And DataCalcolo >= #12/31/2002# Then Return 647.79D
        Select Case Mansione
            ' DirigSco and AltraAmm never get the fixed amount. Every other code gets 240000 only
            ' for dates from 19/9/1992 to 31/12/1995, both ends included.
            Case DirigSco, AltraAmm
                Return 0
        End Select
        Select Case DataCalcolo
            Case #9/19/1992# To #12/31/1995#
                Return 240000
        End Select
        Return 0
    End Function

    ''' <summary>
    ''' Looks up the additional pay for the level of Mansione from 1/7/1999 onwards. Because the
    ''' filter uses anno &lt;= Classe, rows for any lower seniority class also match. Among all
    ''' matches, the last one in ascending DataInizio order is returned. _AnnoRif is not read.
    ''' </summary>
    Public Function ImpCompAggiuntivo(ByVal DataCalcolo As Date, ByVal Classe As Integer, ByVal Mansione As Integer, Optional ByVal _AnnoRif As Integer = 0) As Decimal
        On Error GoTo errore_Compensi

        ' se la data è inferiore al 1999 non esiste
        If DataCalcolo < #7/1/1999# Then Return 0
        If Mansione = DirigSco Then Return 0

        Dim Livello As Integer = LivelloStipendio(Mansione)
        ' The date goes in the M/dd/yyyy invariant form between # marks, which is the date literal
        ' syntax DataTable expressions need, whatever the user's regional settings are.
        Dim varCondizione As String = "anno <= " & Classe & " and " &
         "livello =" & Livello & " and " &
            "datainizio <=#" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"

        Dim varOrdine As String = "DataInizio ASC"
        Dim foundRows() As System.Data.DataRow
        foundRows = DsStipendi.Tables("CompensoAggiuntivo").Select(varCondizione, varOrdine)

        If foundRows.Length > 0 Then
            ' Last() after the ascending sort gives the row with the latest start date that is not
            ' after DataCalcolo.
            Return foundRows.Last()("Importo")

        Else
            Return 0
        End If
        Exit Function
' After ShowError, Resume Next continues with the statement after the one that failed, so the
' function may still reach one of the Return lines.
errore_Compensi:
        ShowError()
        Resume Next
    End Function

    ''' <summary>
    ''' Uses the same lookup as ImpCompAggiuntivo, on the ElementoPerequativo table, and gives zero
    ''' before 1/4/2018 and for DirigSco.
    ''' </summary>
    Public Function ImpElementoPerequativo(ByVal DataCalcolo As Date, ByVal Classe As Integer, ByVal Mansione As Integer, Optional ByVal _AnnoRif As Integer = 0) As Decimal
        On Error GoTo errore_Compensi

        If DataCalcolo < #4/1/2018# Then Return 0
        If Mansione = DirigSco Then Return 0

        Dim Livello As Integer = LivelloStipendio(Mansione)
        Dim varCondizione As String = "anno <= " & Classe & " and " &
         "livello =" & Livello & " and " &
            "datainizio <=#" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"

        Dim varOrdine As String = "DataInizio ASC"
        Dim foundRows() As System.Data.DataRow
        foundRows = DsStipendi.Tables("ElementoPerequativo").Select(varCondizione, varOrdine)

        If foundRows.Length > 0 Then
            Return foundRows.Last()("Importo")

        Else
            Return 0
        End If
        Exit Function
errore_Compensi:
        ShowError()
        Resume Next
    End Function

    ''' <summary>
    ''' Returns the yearly amount, monthly Importo times 12, of the contract increase or vacancy
    ''' payment in force on DataCalcolo. It reports the kind of payment through TipoAumento. Before
    ''' 1/9/1995 the class is forced to 0, so only rows with anno &lt;= 0 can match.
    ''' </summary>
    Public Function VacanzAumento(ByVal DataCalcolo As Date, ByVal Classe As Integer, ByVal Mansione As Integer, Optional ByRef TipoAumento As String = "") As Decimal
        On Error GoTo errore_Vacanza
        Dim DataInizioAumento As Date
        Dim ImportoAumento As Decimal
        Dim Livello As Integer = LivelloStipendio(Mansione)
        If DataCalcolo < #9/1/1995# Then Classe = 0

        Dim Tipo As String
        ' Unlike the other lookups, it also needs dataFine after the date, so only a row whose
        ' period covers DataCalcolo qualifies.
        Dim varCondizione As String = "anno <= " & Classe & " and " &
            "livello = " & Livello & " and " &
            "datainizio <= #" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and " &
            "dataFine >#" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        ' No sort order is given, so Last() below takes the last match in the table's own row
        ' order.
        Dim foundRows() As System.Data.DataRow = DsStipendi.Tables("VacaAumenti").Select(varCondizione)

        If Not foundRows.Length > 0 Then
            MsgBar("Nessuna data trovata in compenso aggiuntivo", 0)
            ImportoAumento = 0
            TipoAumento = ""
        Else
            DataInizioAumento = foundRows.Last()("dataInizio")
            Tipo = foundRows.Last()("TipoAumento")
            ImportoAumento = foundRows.Last()("Importo") * 12
            ' The Au and Va codes get a label. AuNo keeps the amount but has an empty label. Any
            ' other code gives 0 with an empty label.
            Select Case Tipo
                Case "Au"
                    TipoAumento = "Aumento"
                Case "Va"
                    TipoAumento = "Vacanza Contr."
                Case "AuNo"
                    TipoAumento = ""
                Case Else
                    TipoAumento = ""
                    Return 0
            End Select
        End If
        Return ImportoAumento
        Exit Function
errore_Vacanza:
        ShowError()
        Resume Next
    End Function

    ''' <summary>
    ''' Returns the yearly cost-of-living allowance for the job's level. Stato is set to -1 for a
    ''' code below 0 or above Inferm (20), and to 1 for DirigSco from 1/1/2002. Otherwise Stato is
    ''' left as the caller passed it.
    ''' </summary>
    Public Function ImpContingenza(ByVal CodiceMansione As Integer, ByVal DataCalcolo As Date, Optional ByRef Stato As Integer = 0) As Decimal
        ' The allowance table is read only for year 0, so seniority does not affect this amount.
        Dim anno As Integer = 0

        If CodiceMansione < 0 Or CodiceMansione > Inferm Then
            Stato = -1 ' c'è errore nei parametri
            Return 0
        End If
        If CodiceMansione = DirigSco And DataCalcolo >= #1/1/2002# Then
            Stato = 1 ' I dirigenti non prendono contingenza
            Return 0
        End If

        Dim ImportoAnnuale As Decimal
        Dim Livello As Integer = LivelloStipendio(CodiceMansione)

        Dim Dr As New DataView(DsStipendi.Tables("Contingenza"))
        Dim StringaSelect As String = "anno = " & anno & " and " &
            "livello =" & Livello & " and " &
            "datainizio <=#" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        'Trovare l'importo e le relative date
        Dr.RowFilter = StringaSelect   'cerco importo cat e data inizio
        If Dr.Count > 0 Then
            ' The sort is applied after the filter. The last row in the view is then the one with
            ' the latest start date, and its monthly amount times 12 is the yearly figure: a
            ' monthly 500 gives 6000.
            Dr.Sort = "DataInizio"
            Dim pos As Integer = Dr.Count
            ImportoAnnuale = Dr(pos - 1).Item("Importo") * 12
            Return ImportoAnnuale
        End If

        Return 0

    End Function

    ''' <summary>
    ''' Takes the yearly minimum pension from the latest year row not later than DataCalcolo's year.
    ''' With rows for 2008, 2009 and 2011 and a date in 2010, the 2009 row is used.
    ''' </summary>
    Public Function ImpMinimoPensione(ByVal DataCalcolo As Date) As Decimal
        On Error GoTo errore_PensioneMinima
        Dim FiltroSelect As String = "anno <= '" & DataCalcolo.Year & "'"
        Dim Ordine As String = "Anno ASC"
        Dim JK() As System.Data.DataRow = DsIrpef.Tables("PensioneMinima").Select(FiltroSelect, Ordine)
        If JK.Length > 0 Then
            Return JK.Last()("ImportoAnnuale")
        End If
        Return 0
        Exit Function
errore_PensioneMinima:
        ShowError()
        Resume Next
    End Function

    ''' <summary>
    ''' Returns the base salary for the exact seniority class Anno and the job's level, as last set
    ''' on or before DataCalcolo. Anno of -1 or less is rejected with a message.
    ''' </summary>
    Public Function ImpStipendi(ByVal Anno As Integer, ByVal CodiceMansione As Integer, ByVal DataCalcolo As Date) As Decimal
        On Error GoTo errore_Stipendi
        ImpStipendi = 0
        If Anno + 1 <= 0 Then
            MsgBar("Errore nella ricerca degli stipendi", 0)
            Return 0
        End If
        ' School heads have no salary rows after 1/10/1999, so the function returns 0 and shows a
        ' message instead of searching.
        If CodiceMansione = DirigSco AndAlso DataCalcolo > #10/1/1999# Then
            MsgBar("Stipendi dirigenti non presenti", 0)
            Return 0
        End If

        Dim Livello As Integer = LivelloStipendio(CodiceMansione)
        Dim FiltroSelect As String = "anno = " & Anno & " and " &
            "livello =" & Livello & " and " &
            "datainizio <=#" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        Dim Ordine As String = "DataInizio ASC"
        Dim FoundRows() As System.Data.DataRow = DsStipendi.Tables("Stipendi").Select(FiltroSelect, Ordine)
        If FoundRows.Length > 0 Then
            Return FoundRows.Last()("Importo")
        End If
        Return 0
        Exit Function
errore_Stipendi:
        ShowError() : Resume Next

    End Function

    ''' <summary>
    ''' Computes the monthly tax deductions for work, spouse, children and other dependants from
    ''' income brackets. It reloads the bracket tables from CnIrpef on each call. It returns False
    ''' if loading fails or if the work, spouse or children date lists are empty. DetLav and DetFam
    ''' are written only when a matching row or table exists; otherwise they keep the caller's
    ''' values.
    ''' </summary>
    Friend Function ImpDetrazioni(ByVal DataCalcolo As Date, ByVal ImportoCor As Long, ByRef DetMoglie As Single, ByRef DetFigli As Single,
      ByRef DetFam As Single, ByRef DetLav As Single) As Boolean
        Dim ImpCorrente As Decimal = ImportoCor   'in milioni
        Dim ImpCor As Decimal = ImpCorrente

        Dim myDS As New DataSet
        Dim Cmd As OleDbCommand, Da As OleDbDataAdapter
        Dim CommandStringa As String


        ' Each bracket query sorts by Datainizio and then ImportoFinale, and the later Select
        ' calls rely on the rows keeping that fill order when Last() is taken.
        CommandStringa = "SELECT  *  From DetrazioniLavoro  ORDER BY Datainizio,ImportoFinale"
        Cmd = New OleDbCommand(CommandStringa, CnIrpef)
        Da = New OleDbDataAdapter(Cmd)

        CommandStringa = "SELECT DISTINCT Datainizio From detrazionilavoro  ORDER BY Datainizio"
        Dim Da2 As New OleDbDataAdapter(New OleDbCommand(CommandStringa, CnIrpef))

        CommandStringa = "SELECT  *  From DetrazioniMoglie  ORDER BY Datainizio,ImportoFinale"
        Dim Da3 As New OleDbDataAdapter(New OleDbCommand(CommandStringa, CnIrpef))

        CommandStringa = "SELECT DISTINCT Datainizio From Detrazionimoglie  ORDER BY Datainizio"
        Dim Da4 As New OleDbDataAdapter(New OleDbCommand(CommandStringa, CnIrpef))

        CommandStringa = "SELECT  *  From DetrazioniFigli  ORDER BY Datainizio,ImportoFinale"
        Dim Da5 As New OleDbDataAdapter(New OleDbCommand(CommandStringa, CnIrpef))
        CommandStringa = "SELECT DISTINCT Datainizio From Detrazionifigli  ORDER BY Datainizio"
        Dim Da6 As New OleDbDataAdapter(New OleDbCommand(CommandStringa, CnIrpef))

        CommandStringa = "SELECT  *  From Detrazionialtrifamiliari  ORDER BY Datainizio,ImportoFinale"
        Dim Da7 As New OleDbDataAdapter(New OleDbCommand(CommandStringa, CnIrpef))
        CommandStringa = "SELECT DISTINCT Datainizio From Detrazionialtrifamiliari  ORDER BY Datainizio"
        Dim Da8 As New OleDbDataAdapter(New OleDbCommand(CommandStringa, CnIrpef))

        Try
            ' The Finally block closes the shared connection even when a Fill throws, so later
            ' callers find it closed again.
            CnIrpef.Open()
            Da.Fill(myDS, "DetrazioniLav")
            Da2.Fill(myDS, "DateDetrazioniLav")
            Da3.Fill(myDS, "DetrazioniMoglie")
            Da4.Fill(myDS, "DateDetrazioniMoglie")
            Da5.Fill(myDS, "DetrazioniFigli")
            Da6.Fill(myDS, "DateDetrazioniFigli")
            Da7.Fill(myDS, "DetrazioniAltriFam")
            Da8.Fill(myDS, "DateDetrazioniAltriFam")
        Catch ex As Exception
            Return False
        Finally
            CnIrpef.Close()
        End Try

        If myDS.Tables("DateDetrazioniLav").Rows.Count = 0 Or _
            myDS.Tables("DateDetrazioniMoglie").Rows.Count = 0 Then Return False
        If myDS.Tables("DateDetrazioniFigli").Rows.Count = 0 Then Return False

        Dim CurrentYear As Integer = DataCalcolo.Day
        ' A bracket matches when ImportoIniziale <= income < ImportoFinale and its start date is
        ' not after DataCalcolo. So an income equal to a bracket's upper bound falls into the next
        ' bracket.
        Dim FiltroSelect As String = "Datainizio <= #" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and " &
         " ImportoFinale > " & ImpCor & " and " &
         " ImportoIniziale <= " & ImpCor & ""
        ' A table with no bracket covering ImpCor at this date (an income above every bracket,
        ' or a date before the table starts) gives no deduction.
        Dim foundRowsLav() As System.Data.DataRow = myDS.Tables("DetrazioniLav").Select(FiltroSelect)
        ' DSGA holds 12, so this splits the yearly work deduction into twelve months.
        If foundRowsLav.Length > 0 Then DetLav = foundRowsLav.Last()("importodetrazione") / DSGA

        Dim foundRowsMoglie() As System.Data.DataRow = myDS.Tables("DetrazioniMoglie").Select(FiltroSelect)
        Dim DetrazioneMoglie2 As Decimal = If(foundRowsMoglie.Length > 0, foundRowsMoglie.Last()("detrazionemoglie"), 0)

        Dim foundRowsFigli() As System.Data.DataRow = myDS.Tables("DetrazioniFigli").Select(FiltroSelect)
        Dim DetrazioneFiglio2 As Decimal = If(foundRowsFigli.Length > 0, foundRowsFigli.Last()("detrazionefiglio"), 0)

        If myDS.Tables("DetrazioniAltriFam").Rows.Count > 0 Then
            Dim foundRowsAltriFam() As System.Data.DataRow = myDS.Tables("DetrazioniAltriFam").Select(FiltroSelect)
            Dim DetrazioneAltri As Single = If(foundRowsAltriFam.Length > 0, foundRowsAltriFam.Last()("importodetrazione"), 0) / DSGA
            ' Each other dependant counted in DatiAnagrafe gets the same per-person amount.
            Dim NumAltriMag3 As Integer = DatiAnagrafe.NumeroAltriFam
            DetFam = NumAltriMag3 * DetrazioneAltri
        End If

        Dim DatoConiuge As Integer = DatiAnagrafe.DatoConiuge
        Dim NumFiglimag3 As Integer = DatiAnagrafe.NumeroFigliMag3

        ' DatoConiuge 0 gives the monthly spouse deduction. 1 gives none and, from 2002, halves
        ' the child count. 2 gives no spouse deduction but, when there are children, gives the
        ' spouse amount to the first child.
        If DatoConiuge = 0 Then
            DetMoglie = DetrazioneMoglie2 / 12
        ElseIf DatoConiuge = 1 Then
            DetMoglie = 0
            If DataCalcolo > #1/1/2002# Then
                ' Assigning the quotient to an Integer rounds to the nearest even number, so 3
                ' children become 2 and 1 child becomes 0.
                NumFiglimag3 = (NumFiglimag3 / 2)
            End If
        ElseIf DatoConiuge = 2 Then
            DetMoglie = 0
            If NumFiglimag3 > 0 Then
                DetFigli = DetrazioneMoglie2 / 12
                If DataCalcolo < #1/1/2002# Then
                    ' The remaining children are doubled before 2002 and not after it: 3 children
                    ' give (3 - 1) * 2 = 4 before 2002 and 2 after.
                    NumFiglimag3 = (NumFiglimag3 - 1) * 2
                Else
                    NumFiglimag3 = NumFiglimag3 - 1
                End If
            End If
        End If

        ' This adds to DetFigli rather than replacing it, so any value the caller passed in, or
        ' the first-child amount set above, is kept.
        DetFigli += (NumFiglimag3 * DetrazioneFiglio2) / 12

        Return True
    End Function

    ''' <summary>
    ''' Computes the monthly deductions with amounts scaled inside each income bracket. When
    ''' TipoLavoro is "Pensione" the work deduction is read from the pension table instead of the
    ''' work table. It returns False if loading fails or if both the work and spouse date lists are
    ''' empty.
    ''' </summary>
    Friend Function ImpDetrazioni2007(ByVal DataCalcolo As Date, _
        ByVal ImportoCor As Long, ByRef DetMoglie As Single, ByRef DetFigli As Single, ByRef DetFam As Single, ByRef DetLav As Single,
        Optional ByRef TipoLavoro As String = "") As Boolean
        Dim CoefMoglie As Single
        Dim NumDateLav, NumDateMogli As Integer, NumDateFigli As Integer, NumDateALtriFam As Integer
        Dim DetrazioneAFin As Single, DetrazioneMoglie As Single, DetrazioneAltri As Single

        Dim ImpCorrente As Decimal = ImportoCor   'in milioni
        Dim ImpCor As Decimal = ImpCorrente
        Dim detrazioneMinima As Decimal, NumFiglimag3 As Integer
        Dim fimporto As Decimal, iimporto As Decimal
        Dim DatoConiuge As Integer = DatiAnagrafe.DatoConiuge
        NumFiglimag3 = DatiAnagrafe.NumeroFigliMag3
        Dim NumAltriMag3 As Integer = DatiAnagrafe.NumeroAltriFam

        ' CoefMoglie starts at its default of 0. Only DatoConiuge 0, or 2 with at least one child,
        ' sets it to 1. The 2 case also takes one child out of the count, because that child gets
        ' the spouse amount instead.
        If DatoConiuge = 0 Then
            CoefMoglie = 1
        ElseIf DatoConiuge = 1 Then
            CoefMoglie = 0
        ElseIf DatoConiuge = 2 And NumFiglimag3 > 0 Then     ' caso unico non c'è dubbio fin qua escluso invalidi e minori3
            CoefMoglie = 1
            NumFiglimag3 = NumFiglimag3 - 1  ' caso unico non c'è dubbio fin qua escluso invalidi e minori3
            If NumFiglimag3 < 0 Then NumFiglimag3 = 0
        End If

        Dim myDS As New DataSet
        Dim Cmd As OleDbCommand, Da As New OleDbDataAdapter, Da2 As New OleDbDataAdapter, myCSQL As String
        Dim DVMoglie As DataView, DVDateMoglie As DataView, DVLav As DataView, DVDateLav As DataView
        Dim DVFigli As DataView, DVDateFigli As DataView, DVAltriFam As DataView, DVDateAltriFam As DataView
        Dim foundRowsLav() As System.Data.DataRow, foundRowsMoglie() As System.Data.DataRow, foundRowsFigli() As System.Data.DataRow, foundRowsAltriFam() As System.Data.DataRow

        Dim Filtro As String, Ordinamento As String

        ' Both branches fill the same "DetrazioniLav" table name, so the code after loading does
        ' not depend on the choice.
        If TipoLavoro = "Pensione" Then
            myCSQL = "SELECT  *  From DetrazioniPensioni  ORDER BY Datainizio, ImportoFinale"
            Cmd = New OleDbCommand(myCSQL, CnIrpef)
            Da.SelectCommand = Cmd
            myCSQL = "SELECT DISTINCT Datainizio From DetrazioniPensioni  ORDER BY Datainizio"
            Dim Cmd2 As New OleDbCommand(myCSQL, CnIrpef)
            Da2.SelectCommand = Cmd2
        Else    'Lavoro
            myCSQL = "SELECT  *  From DetrazioniLavoro  ORDER BY Datainizio, ImportoFinale"
            Cmd = New OleDbCommand(myCSQL, CnIrpef)
            Da.SelectCommand = Cmd
            myCSQL = "SELECT DISTINCT Datainizio From detrazionilavoro  ORDER BY Datainizio"
            Dim Cmd2 As New OleDbCommand(myCSQL, CnIrpef)
            Da2.SelectCommand = Cmd2
        End If
        myCSQL = "SELECT  *  From DetrazioniMoglie  ORDER BY Datainizio, ImportoFinale"
        Dim Cm3 As New OleDbCommand(myCSQL, CnIrpef)
        Dim Da3 As New OleDbDataAdapter(Cm3)

        myCSQL = "SELECT DISTINCT Datainizio From Detrazionimoglie  ORDER BY Datainizio"
        Dim Cm4 As New OleDbCommand(myCSQL, CnIrpef)
        Dim Da4 As New OleDbDataAdapter(Cm4)

        myCSQL = "SELECT  *  From DetrazioniFigli  ORDER BY Datainizio,ImportoFinale"
        Dim Cm5 As New OleDbCommand(myCSQL, CnIrpef)
        Dim Da5 As New OleDbDataAdapter(Cm5)
        myCSQL = "SELECT DISTINCT Datainizio From Detrazionifigli  ORDER BY Datainizio"
        Dim Cm6 As New OleDbCommand(myCSQL, CnIrpef)
        Dim Da6 As New OleDbDataAdapter(Cm6)

        myCSQL = "SELECT  *  From Detrazionialtrifamiliari  ORDER BY Datainizio,ImportoFinale"
        Dim Cmd7 As New OleDbCommand(myCSQL, CnIrpef)
        Dim Da7 As New OleDbDataAdapter(Cmd7)
        myCSQL = "SELECT DISTINCT Datainizio From Detrazionialtrifamiliari  ORDER BY Datainizio"
        Dim Cmd8 As New OleDbCommand(myCSQL, CnIrpef)
        Dim Da8 As New OleDbDataAdapter(Cmd8)

        Try
            CnIrpef.Open()

            Da.Fill(myDS, "DetrazioniLav")
            Da2.Fill(myDS, "DateDetrazioniLav")
            Da3.Fill(myDS, "DetrazioniMoglie")
            Da4.Fill(myDS, "DateDetrazioniMoglie")
            Da5.Fill(myDS, "DetrazioniFigli")
            Da6.Fill(myDS, "DateDetrazioniFigli")
            Da7.Fill(myDS, "Detrazionialtrifamiliari")
            Da8.Fill(myDS, "DateDetrazionialtrifamiliari")

        Catch ex As Exception
            MostraErrore(ex, "Calcolo Detrazioni", "")
            Return False
        Finally
            CnIrpef.Close()
        End Try

        DVLav = New DataView(myDS.Tables("DetrazioniLav"))
        DVDateLav = New DataView(myDS.Tables("DateDetrazioniLav"))
        NumDateLav = DVDateLav.Count

        DVMoglie = New DataView(myDS.Tables("DetrazioniMoglie"))
        DVDateMoglie = New DataView(myDS.Tables("DateDetrazioniMoglie"))
        NumDateMogli = DVDateMoglie.Count

        DVFigli = New DataView(myDS.Tables("DetrazioniFigli"))
        DVDateFigli = New DataView(myDS.Tables("DateDetrazioniFigli"))
        NumDateFigli = DVDateFigli.Count

        DVAltriFam = New DataView(myDS.Tables("Detrazionialtrifamiliari"))
        DVDateAltriFam = New DataView(myDS.Tables("DateDetrazionialtrifamiliari"))
        NumDateALtriFam = DVDateAltriFam.Count

        Filtro = "Datainizio <= #" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and " &
         " ImportoFinale > " & ImpCor & " and " &
         " ImportoIniziale <= " & ImpCor & ""
        Ordinamento = "DataInizio ASC"
        ' Only when both the work and spouse date lists are empty does the function give up. An
        ' empty children or dependants list only skips that part.
        If NumDateLav = 0 And NumDateMogli = 0 Then Return False

        detrazioneMinima = 0

        If NumDateLav > 0 Then
            foundRowsLav = myDS.Tables("DetrazioniLav").Select(Filtro, Ordinamento)

            If foundRowsLav.Length > 0 Then
                Dim DetrazioneDetrazione As Decimal = foundRowsLav.Last()("importodetrazione")
                Dim DetrazioneMin As Decimal = foundRowsLav.Last()("DetrazioneMinima")
                fimporto = foundRowsLav.Last()("ImportoFinale") : iimporto = foundRowsLav.Last()("importoiniziale")
                ' The deduction falls in a straight line from the bracket start to its end. With a
                ' bracket from 8000 to 15000 and an income of 10000, the coefficient is 5000 /
                ' 7000 ≈ 0.714. With an amount of 1338 and a minimum of 690, DetLav = (690 + 1338
                ' * 0.714) / 12 ≈ 137.14.
                Dim CoefLav As Single = (fimporto - ImportoCor) / (fimporto - iimporto)
                DetLav = (DetrazioneMin + (DetrazioneDetrazione * CoefLav)) / 12
            End If
        End If

        If NumDateMogli > 0 And CoefMoglie > 0 Then

            foundRowsMoglie = myDS.Tables("DetrazioniMoglie").Select(Filtro, Ordinamento)
            If foundRowsMoglie.Length > 0 Then
                detrazioneMinima = foundRowsMoglie.Last()("DetrazioneMinima")
                fimporto = foundRowsMoglie.Last()("ImportoFinale") : iimporto = foundRowsMoglie.Last()("importoiniziale")
                DetrazioneMoglie = foundRowsMoglie.Last()("detrazionemoglie")
                Dim CoefMoglietta As Single = (fimporto - ImportoCor) / (fimporto - iimporto)
                DetrazioneMoglie = DetrazioneMoglie * CoefMoglietta
                ' The scaled spouse amount never drops below the bracket's DetrazioneMinima before
                ' it is split by month.
                If DetrazioneMoglie < detrazioneMinima Then DetrazioneMoglie = detrazioneMinima
                DetMoglie = CoefMoglie * DetrazioneMoglie / 12
            End If
        End If

        If NumDateFigli > 0 And NumFiglimag3 > 0 Then
            foundRowsFigli = myDS.Tables("DetrazioniFigli").Select(Filtro, Ordinamento)
            If foundRowsFigli.Length > 0 Then
                DetrazioneAFin = foundRowsFigli.Last()("detrazionefiglio")
                fimporto = foundRowsFigli.Last()("ImportoFinale") : iimporto = foundRowsFigli.Last()("importoiniziale")
                Dim coefFiglio As Single = 1
                If NumFiglimag3 > 1 Then
                    ' For each child after the first, the bracket's upper bound is raised by
                    ' 15000. With 3 children, an upper bound of 95000 and an income of 30000:
                    ' (125000 - 30000) / 125000 = 0.76. The result is clamped to the range 0 to 1,
                    ' and a single child keeps 1.
                    coefFiglio = ((fimporto + (15000 * (NumFiglimag3 - 1))) - ImportoCor) / (fimporto + (15000 * (NumFiglimag3 - 1)))
                    If coefFiglio > 1 Then
                        coefFiglio = 1
                    ElseIf coefFiglio < 0 Then
                        coefFiglio = 0
                    End If
                End If
                ' This replaces DetFigli, unlike ImpDetrazioni, which adds to it.
                DetFigli = NumFiglimag3 * DetrazioneAFin * coefFiglio / 12
            End If
        End If


        If NumDateALtriFam > 0 Then
            foundRowsAltriFam = myDS.Tables("Detrazionialtrifamiliari").Select(Filtro, Ordinamento)
            If foundRowsAltriFam.Length > 0 Then
                DetrazioneAltri = foundRowsAltriFam.Last()("detrazionealtri")
                ' The dependants deduction is a flat amount per person, not scaled within the
                ' bracket.
                DetFam = (NumAltriMag3 * DetrazioneAltri) / 12
            End If
        End If

        myDS.Dispose()
        DVAltriFam.Dispose()
        DVAltriFam.Dispose()
        DVDateLav.Dispose()
        DVDateAltriFam.Dispose()
        DVMoglie.Dispose()
        DVFigli.Dispose()
        DVDateMoglie.Dispose()
        DVDateFigli.Dispose()
        DVAltriFam.Dispose()
        DVDateAltriFam.Dispose()

        Return True
    End Function

    ''' <summary>
    ''' Returns the function allowance for the exact class Anno and the job's level. It gives 0 for
    ''' dates before 1/1/1989 or after 31/12/2035, and for Anno of -1 or less.
    ''' </summary>
    Public Function ImpFunzione(ByVal Anno As Integer, ByVal CodiceMansione As Integer, ByVal DataCalcolo As Date) As Decimal
        On Error GoTo errore_Funzione
        If Anno + 1 <= 0 Then Return 0

        If DataCalcolo > #12/31/2035# Then Return 0
        If DataCalcolo < #1/1/1989# Then Return 0 'Data di introduzione funzione nel sistema scolastico

        Dim Livello As Integer = LivelloStipendio(CodiceMansione)
        Dim FiltroSelect As String = "anno = " & Anno & " and " &
            "livello =" & Livello & " and " &
            "datainizio <=#" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        Dim Ordine As String = "DataInizio ASC"
        Dim FoundRows() As System.Data.DataRow = DsStipendi.Tables("Funzione").Select(FiltroSelect, Ordine)
        If FoundRows.Length > 0 Then
            Return FoundRows.Last()("Importo")
        End If
        Return 0
        Exit Function
errore_Funzione:
        ShowError()
    End Function

    ''' <summary>
    ''' Returns the weekly hours column for the job from TabMansione. A code outside 0 to DocRelMed
    ''' (26), or a code that is not found, shows a message and returns 0.
    ''' </summary>
    Public Function Oremansione(ByVal CodiceMansione As Integer) As Integer
        If CodiceMansione < 0 Or CodiceMansione > DocRelMed Then
            Dim ProvaStringa As String = "Errore: Manca il codice della Mansione"
            MsgBar(ProvaStringa, 0) : Return 0
        End If

        Dim rigatrovata As System.Data.DataRow = _
            VbAvvioPensione.DsArcPensDip.Tables("TabMansione").Rows.Find(CodiceMansione)
        If rigatrovata IsNot Nothing Then
            Return rigatrovata("OreMansione")
        Else
            Dim ProvaStringa As String = "Errore nel codice della Mansione"
            MsgBar(ProvaStringa, 0) : Return 0
        End If
    End Function
    ''' <summary>
    ''' Translates a job code into the pay level used by every rate lookup in this module. An
    ''' unknown code gives -1, which the callers then put into their filters as the level.
    ''' </summary>
    Public Function LivelloStipendio(ByVal CodiceMansione As Integer) As Integer
        Dim rigatrovata As System.Data.DataRow = _
            VbAvvioPensione.DsArcPensDip.Tables("TabMansione").Rows.Find(CodiceMansione)
        If rigatrovata IsNot Nothing Then
            Return rigatrovata("LivelloStipendio")
        Else
            Dim ProvaStringa As String = "Errore nel codice della Mansione"
            MsgBar(ProvaStringa, 0) : Return -1
        End If
    End Function

    ''' <summary>
    ''' Fills the job's name, hours and type from TabMansione through the ByRef arguments. They stay
    ''' unchanged when the code is not found.
    ''' </summary>
    Public Sub DatiMansione(ByVal CodiceMansione As Integer, ByRef NomeMansione As String, _
        Optional ByRef OrarioMansione As String = "", Optional ByRef TipoMansione As String = "")
        Try
            Dim ProvaStringa As String
            If CodiceMansione.ToString = "" Then
                ProvaStringa = "Errore: Dati Mansione - Manca il codice della Mansione"
                MsgBar(ProvaStringa, 0) : Exit Sub
            End If
            ' The out-of-range message only warns; the lookup below still runs for that code.
            If CodiceMansione < 0 Or CodiceMansione > SetPub Then
                ProvaStringa = "Errore: Dati Mansione - Codice Mansione errato "
                MsgBar(ProvaStringa, 0)
            End If
            Dim rigatrovata As DataRow = VbAvvioPensione.DsArcPensDip.Tables("TabMansione").Rows.Find(CodiceMansione)
            If rigatrovata IsNot Nothing Then
                NomeMansione = rigatrovata("NomeMansione")
                OrarioMansione = rigatrovata("OreMansione")
                ' A null TipoMansione is turned into an empty string, so callers always get text.
                If Not IsDBNull(rigatrovata("TipoMansione")) Then
                    TipoMansione = rigatrovata("TipoMansione")
                Else
                    TipoMansione = ""
                End If
            Else
                ProvaStringa = "Errore nel codice della Mansione"
                MsgBar(ProvaStringa, 0)
            End If
        Catch ex As Exception
            MostraErrore(ex, 0, "")
        End Try
    End Sub

    ''' <summary>
    ''' Returns the name of a reason code through Nomemotivazione. A code that is not found shows a
    ''' message but still returns True; only an exception gives False.
    ''' </summary>
    Public Function DatiMotivazione( _
        ByVal CodiceMotivazione As Integer, ByRef Nomemotivazione As String) As Boolean
        Try
            If CodiceMotivazione.ToString = "" Then
                Dim ProvaStringa As String = "Errore: Manca il codice della Mansione"
                MsgBar(ProvaStringa, 0) : Return False
            End If

            Dim rigatrovata As System.Data.DataRow = _
                VbAvvioPensione.DsCarriera.TabMotivazione_Archivio.Rows.Find(CodiceMotivazione)
            If rigatrovata IsNot Nothing Then
                Nomemotivazione = rigatrovata("NomeMotivazione")
            Else
                Dim ProvaStringa As String = "Errore nel codice della Mansione"
                MsgBar(ProvaStringa, 0)
            End If
        Catch ex As Exception
            MostraErrore(ex, "Trova Dati Motivazione", "")
            Return False
        End Try
        Return True
    End Function

    Public Function ImpAdPersona(ByVal DataCalcolo As Date, Optional ByVal Stato As Integer = 0) As Decimal
        ImpAdPersona = 0

    End Function

    ''' <summary>
    ''' Each step adds 2.5% of the class-0 base salary, rounded to cents. A salary of 1500 with 4
    ''' steps gives 1500 * 4 * 2.5 / 100 = 150. No steps gives 0, and an exception gives -1.
    ''' </summary>
    Friend Function ImpScattiStip(ByVal Anno As Integer, ByVal CodiceMansione As Integer, ByVal DataCalcolo As Date, _
        Optional ByVal NumeroScatti As Integer = 0) As Decimal
        Dim ImportoScatto As Decimal = 0
        If NumeroScatti = 0 Then Return 0
        Try


            Dim myStipendio As Decimal = ImpStipendi(0, CodiceMansione, DataCalcolo)
            ImportoScatto = myStipendio * NumeroScatti * 2.5 / 100
            ImportoScatto = Math.Round(ImportoScatto, 2)
        Catch ex As Exception
            MostraErrore(ex, "Calcolo Scatti_Tutti", "")
            Return -1
        End Try
        Return ImportoScatto
    End Function

End Module
