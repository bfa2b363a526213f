''' <summary>
''' Looks up pay amounts for a job code and a calculation date, mostly from tables in the shared
''' DataSet Ds_Stipendi, which the caller must fill before any lookup. Most table lookups first turn
''' the job code into a pay level through LivelloStipendio. They then filter a table by year or
''' class, by level and by start date, and take the last matching row. The rest use fixed
''' coefficients and dates. Failures are reported through MessaggioErrore, zero or -1 return values,
''' and message boxes from ShowError or MostraErrore.
''' </summary>
Public Class ClsLegge_Importi
    ''' <summary>
    ''' Job codes that the amount methods compare with their job-code argument; 15 and 22 have no
    ''' constant here.
    ''' </summary>
    Private Const Ausil As Integer = 1
    Private Const AssAm As Integer = 2
    Private Const RespAm As Integer = 3
    Private Const Mater As Integer = 4
    Private Const Eleme As Integer = 5
    Private Const Diplo As Integer = 6
    Private Const Media As Integer = 7
    Private Const Secon As Integer = 8
    Private Const Conse As Integer = 9
    Private Const Diret As Integer = 10
    Private Const Presi As Integer = 11
    ''' <summary>
    ''' Besides being a job code, DSGA (12) is also used as a multiplier on table amounts in
    ''' ImpContingenza, VacanzAumento and ImpVacanza_Contratto.
    ''' </summary>
    Private Const DSGA As Integer = 12
    Private Const DirigSco As Integer = 13
    Private Const AltraAmm As Integer = 14
    Private Const EnteLoc As Integer = 16
    Private Const AssTe As Integer = 17
    Private Const GuardaRob As Integer = 18
    Private Const AiutCuoco As Integer = 19
    Private Const Inferm As Integer = 20
    Private Const Cuoc As Integer = 21
    Private Const ColServ As Integer = 23
    Private Const CoordAm As Integer = 24

    Friend Const DocRelMed As Integer = 25
    Friend Const DocRelELe As Integer = 26
    Friend Const DocRelMat As Integer = 27
    Friend Const DocRelSup As Integer = 28
    Private Const SetPub As Integer = 30
    Private Const SetPri As Integer = 31
    Private Const SetAut As Integer = 32

    Friend ValoreErrato As Integer

    ''' <summary>
    ''' Must contain the tables Stipendi, Contingenza, VacaAumenti, Vacanza_Contratto,
    ''' ElementoPerequativo, CompensoAggiuntivo and Funzione, plus TabMansione with a primary key on
    ''' the job code, because LivelloStipendio relies on Rows.Find.
    ''' </summary>
    Public Ds_Stipendi As New DataSet
    Public RegApplicazione As String = "LeggeImporti"
    ''' <summary>
    ''' Some lookups set this on failure, but only VacanzAumento and ImpVacanza_Contratto clear it
    ''' at the start, so an old message can remain after a later successful call.
    ''' </summary>
    Public MessaggioErrore As String = ""

    Public DataErrata As DateTime = #1/1/1900#

    Friend Const DataFine95 As Date = #12/31/1995#
    Friend Const DataFine2001 As Date = #12/31/2001#


    '--------------------------------------
    'Imp Stipendi alla DataCalcolo
    '
    '--------------------------------------
    Public Function ImpStipendi(ByVal Anno As Integer, ByVal CodiceMansione As Integer, ByVal DataCalcolo As DateTime) As Decimal
        ' A trapped error shows a message box, and Resume Next then carries on at the statement
        ' after the one that failed.
        On Error GoTo L0
        ImpStipendi = 0
        ' Rejects any negative year, because Anno + 1 <= 0 holds only for Anno <= -1.
        If Anno + 1 <= 0 Then
            MessaggioErrore = "Errore nella ricerca degli stipendi"
            Return 0

        End If
        '+++++++++++++++++
        'Veda il Compenso per i dirigenti
        If CodiceMansione = DirigSco And DataCalcolo > #12/31/2001# Then
            MessaggioErrore = "Stipendi dirigenti non presenti"
            Return 0
        End If
        '+++++++++++++++++

        Dim Liv As Integer
        ' An unknown job code gives level -1, which then only matches rows stored with that level.
        Liv = LivelloStipendio(CodiceMansione)
        Dim StringaFiltro As String
        ' DataTable expressions need #M/d/yyyy# date literals, so the date is formatted with the
        ' invariant culture to keep slashes whatever the user's locale.
        StringaFiltro = "anno = " & Anno & " and livello =" & Liv & " and datainizio <=#" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        Dim StringaOrdinamento As String = "DataInizio ASC"
        Dim rr As DataRow() = Ds_Stipendi.Tables("Stipendi").Select(StringaFiltro, StringaOrdinamento)
        If rr.Length > 0 Then
            ' Rows are sorted by ascending DataInizio, so the last row is the latest rate that
            ' started on or before DataCalcolo; for example, with rows starting 1/1/2010 and
            ' 1/1/2015, a 2012 date returns the 2010 amount.
            Return rr.Last.Item("Importo")
        Else
            Return 0
        End If
        Exit Function

L0:
        ShowError()
        Resume Next

    End Function
    '--------------------------------------
    'Imp COntingenza alla DataCalcolo
    '
    '--------------------------------------
    Public Function ImpContingenza(ByVal CodiceMansione As Integer, ByVal DataCalcolo As DateTime, Optional ByRef Stato As Integer = 0) As Decimal
        ' The filter always uses year 0, so only rows stored with anno = 0 are taken into account.
        Dim Anno As Integer = 0
        Dim Liv As Integer
        Liv = LivelloStipendio(CodiceMansione)
        ' Stato is the only error signal here: -1 when the job code has no valid level, otherwise
        ' it keeps the caller's value.
        If Liv <= 0 Then
            Stato = -1
            Return 0

        End If
        Dim MyDV As New DataView(Ds_Stipendi.Tables("Contingenza"))
        Dim StringaFiltro As String
        StringaFiltro = "anno = " & Anno & " and livello =" & Liv & " and datainizio <=#" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        MyDV.RowFilter = StringaFiltro
        If MyDV.Count > 0 Then
            ' Sorting after filtering lets the last view row be the latest rate in force; its
            ' amount is multiplied by DSGA (12), so a stored 10 returns 120.
            MyDV.Sort = "DataInizio"
            Dim Riga As Integer
            Riga = MyDV.Count
            Return MyDV(Riga - 1).Item("Importo") * DSGA

        Else
            Return 0
        End If

    End Function

    '--------------------------------------
    'Imp Aumento alla DataCalcolo con Classe quotata alla DatacCalcolo ed alla Mansione
    '
    '--------------------------------------
    Public Function VacanzAumento(ByVal DataCalcolo As Date, ByVal Classe As Integer, ByVal Mansione As Integer, ByRef TipoAumento As String) As Decimal

        On Error GoTo L5

        MessaggioErrore = ""
        Dim Liv As Integer
        Liv = LivelloStipendio(Mansione)
        ' Before 1 September 1995 the class is forced to 0, so only rows with anno <= 0 can match.
        If DataCalcolo < DateSerial(1995, 9, 1) Then
            Classe = 0
        End If
        Dim StringaFiltro As String
        ' Unlike ImpStipendi, rows must also still be open, meaning DataFine is after DataCalcolo,
        ' and any row whose anno is at most the class qualifies.
        StringaFiltro = "anno <= " & Classe & " and livello = " & Liv & " and datainizio <= #" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and dataFine >#" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        ' No sort order is given, so rr.Last is the last row in the order Select returns, not
        ' necessarily the latest start.
        Dim rr As DataRow() = Ds_Stipendi.Tables("VacaAumenti").Select(StringaFiltro)
        If rr.Length > 0 Then
            Dim DataInizio As Date
            DataInizio = CDate(rr.Last.Item("dataInizio"))
            Dim Cod As String
            Cod = CStr(rr.Last.Item("TipoAumento"))
            Dim Impo As Decimal
            Impo = rr.Last.Item("Importo") * DSGA
            ' "Au" and "Va" set a readable label and return the amount, while "AuNo" returns the
            ' amount with an empty label; any other code returns 0 with an empty label.
            Select Case Cod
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

            Return Impo

        Else
            MessaggioErrore = "Nessuna data trovata in compenso aggiuntivo"
            TipoAumento = ""
            Return 0

        End If

        Exit Function

L5:
        ShowError()
        Resume Next

    End Function
    '--------------------------------------
    'Imp Aumento alla DataCalcolo con Classe quotata alla DatacCalcolo ed alla Mansione
    '
    '--------------------------------------
    Public Function ImpVacanza_Contratto(ByVal DataCalcolo As DateTime, ByVal Classe As Integer, ByVal Mansione As Integer) As Decimal
        On Error GoTo L1

        MessaggioErrore = ""
        Dim Liv As Integer
        Liv = LivelloStipendio(Mansione)
        If DataCalcolo < DateSerial(1995, 9, 1) Then
            Classe = 0
        End If
        Dim MyDV As New DataView(Ds_Stipendi.Tables("Vacanza_Contratto"))
        Dim StringaFiltro As String
        ' Same window as VacanzAumento, but rows already flagged as Recuperata are excluded.
        StringaFiltro = "anno <= " & Classe & " and livello = " & Liv & " and datainizio <= #" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and dataFine >#" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and Recuperata = false"
        Dim rr As DataRow() = Ds_Stipendi.Tables("Vacanza_Contratto").Select(StringaFiltro)
        If rr.Length > 0 Then
            Dim DataInizio As Date
            DataInizio = CDate(rr.Last.Item("dataInizio"))
            Dim Cod As String
            Cod = CStr(rr.Last.Item("TipoAumento"))
            ' Returns the stored amount times DSGA (12), taken from the last row of the unsorted
            ' selection.
            Return rr.Last.Item("Importo") * DSGA

        Else
            MessaggioErrore = "Nessuna data trovata in vacanza contratto"
            Return 0

        End If

        Exit Function

L1:
        ShowError()
        Resume Next

    End Function
    '--------------------------------------
    'Imp Aumento Funzionale alla DataCalcolo con Mansione e parametro di inizio
    '
    '--------------------------------------
    Public Function ImpAumentiFunz(ByVal DataCalcolo As DateTime, ByVal Mansione As Integer, ByVal Conta As Byte) As Decimal
        ' Increases apply only up to 31 December 1995; later dates, and a Conta of 0, return 0.
        If DataCalcolo > #12/31/1995# Then
            Return 0

        End If
        If Conta = 0 Then
            Return 0

        Else
            Dim CoeffAumento As Long
            ' The coefficient is a monthly figure times 12, and the result is that coefficient
            ' times Conta; for example, Media with Conta 2 gives 4000 × 12 × 2 = 96000.
            Select Case Mansione
                Case Ausil, ColServ   '#1 #23
                    CoeffAumento = 1000 * 12
                Case AssAm, AssTe       '#2 #17
                    CoeffAumento = 2000 * 12
                Case RespAm '#3
                    CoeffAumento = 3000 * 12
                Case Mater, Eleme, DocRelELe '#4 5 26
                    CoeffAumento = 3000 * 12
                Case Diplo '#6
                    CoeffAumento = 3000 * 12
                Case Media '#7
                    CoeffAumento = 4000 * 12
                Case Secon, DocRelMed, DocRelSup '#8 25 28
                    CoeffAumento = 4000 * 12
                Case Conse '#9
                    CoeffAumento = 5000 * 12
                Case Diret, Presi '#10  #11
                    CoeffAumento = 11000 * 12
                ' Job codes not listed, including DSGA and the school-manager code, get no
                ' functional increase.
                Case Else
                    Return 0

            End Select
            Return CoeffAumento * Conta
        End If

    End Function

    '--------------------------------------
    'Imp Aumento Stipendiale alla DataCalcolo con Mansione e parametro di inizio
    '
    '--------------------------------------
    Public Function ImpAumentiStip(ByVal DataCalcolo As DateTime, ByVal Mansione As Integer, ByVal Conta As Byte, Optional ByVal chiamante As Integer = 0) As Decimal
        ' Like ImpAumentiFunz, this returns 0 for dates after 1995, and a Conta of 0 gives 0
        ' through the final product.
        If DataCalcolo > #12/31/1995# Then
            Return 0

        End If
        Dim CoeffAumento As Long
        ' There is no Case Else, so an unlisted job code leaves CoeffAumento at 0 and returns 0;
        ' for example, Secon with Conta 3 gives 32000 × 12 × 3 = 1152000.
        Select Case Mansione
            Case Ausil, ColServ   '#1 #23
                CoeffAumento = 18000 * 12
            Case AssAm, AssTe       '#2 #17
                CoeffAumento = 22000 * 12
            Case RespAm '#3
                CoeffAumento = 27000 * 12
            Case Mater, Eleme '#4 'non è tabellato
                CoeffAumento = 27000 * 12
            Case Diplo '#6
                CoeffAumento = 27000 * 12
            Case Media '#7
                CoeffAumento = 27000 * 12
            Case Secon '#8
                CoeffAumento = 32000 * 12
            Case Conse '#9
                CoeffAumento = 44000 * 12
            Case Diret, Presi, DirigSco  '#10 '#11 #13
                CoeffAumento = 50000 * 12

        End Select
        Return CoeffAumento * Conta

    End Function
    ' ______________________________________________________
    '       IMPORTI FISSI PER IL COMPARTO SCOLASTICO
    ' ______________________________________________________
    Public Function ImportiFissi(ByVal Mansione As Integer, ByVal DataCalcolo As Date) As Decimal

        ' DSGA gets a flat 647.79 from 31 December 2002 on; earlier dates fall through to the
        ' general date-range rule below.
        If Mansione = DSGA And DataCalcolo >= DateSerial(2002, 12, 31) Then
            Return 647.79
        Else
            Select Case Mansione
                Case DirigSco, AltraAmm
                    Return 0
                Case Else
                    ' The range is inclusive at both ends and starts at midnight of 19 September
                    ' 1992, so any date up to 31 December 1995 at midnight returns 240000.
                    Select Case DataCalcolo
                        Case DateSerial(1992, 9, 19) To #12/31/1995#
                            Return 240000
                        Case Else
                            Return 0
                    End Select
            End Select
        End If

    End Function
    '--------------------------------------
    'Imp Elemento Perequativo alla DataCalcolo per Dirigenti scol.
    '
    '--------------------------------------
    Public Function ImpElementoPerequativo(ByVal DataCalcolo As Date, ByVal Anno As Integer, ByVal Mansione As Integer, Optional ByVal _AnnoRif As Integer = 0) As Decimal
        On Error GoTo L2
        ' Nothing is paid before 1 April 2018, and the school-manager code is excluded.
        If DataCalcolo < DateSerial(2018, 4, 1) Then
            Return 0

        End If
        If Mansione = DirigSco Then
            Return 0

        End If
        Dim Liv As Integer
        Liv = LivelloStipendio(Mansione)
        Dim StringaFiltro As String
        ' Any row whose anno is at most Anno qualifies, within its validity window; the ascending
        ' sort lets the last row be the most recent start.
        StringaFiltro = "anno <= " & Anno & " and livello = " & Liv & " and datainizio <= #" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and dataFine >#" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        Dim StringaOrdinamento As String = "DataInizio ASC"
        Dim rr As DataRow() = Ds_Stipendi.Tables("ElementoPerequativo").Select(StringaFiltro, StringaOrdinamento)
        If rr.Length > 0 Then
            Return rr.Last.Item("Importo")
        Else
            Return 0
        End If
        Exit Function

L2:
        ShowError()
        Resume Next

    End Function
    '--------------------------------------
    'Imp Compenso Aggiuntivo alla DataCalcolo per Dirigenti scol.
    '
    '--------------------------------------
    Public Function ImpCompAggiuntivo(ByVal DataCalcolo As Date, ByVal Anno As Integer, ByVal Mansione As Integer, Optional ByVal _AnnoRif As Integer = 0) As Decimal
        On Error GoTo L2

        ' Same lookup pattern as ImpElementoPerequativo, on the CompensoAggiuntivo table, from 1
        ' July 1999 on.
        If DataCalcolo < DateSerial(1999, 7, 1) Then
            Return 0

        End If
        If Mansione = DirigSco Then
            Return 0

        End If
        Dim Liv As Integer
        Liv = LivelloStipendio(Mansione)
        Dim StringaFiltro As String
        StringaFiltro = "anno <= " & Anno & " and livello = " & Liv & " and datainizio <= #" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and dataFine >#" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        Dim StringaOrdinamento As String = "DataInizio ASC"
        Dim rr As DataRow() = Ds_Stipendi.Tables("CompensoAggiuntivo").Select(StringaFiltro, StringaOrdinamento)
        If rr.Length > 0 Then
            Return rr.Last.Item("Importo")
        Else
            Return 0
        End If
        Exit Function

L2:
        ShowError()
        Resume Next

    End Function
    '--------------------------------------
    'Imp Scatti Tutti alla DataCalcolo con Mansione e parametro di inizio
    '
    '--------------------------------------
    Friend Function ImpScattiStip(ByVal Anno As Integer, ByVal CodiceMansione As Integer, ByVal DataCalcolo As DateTime, Optional ByVal NumeroScatti As Integer = 0) As Decimal
        Dim ImpoSt As Decimal
        ImpoSt = 0
        ' Zero steps returns 0 without reading any table.
        If NumeroScatti = 0 Then
            Return 0
        End If
        Try
            Dim StipLordo As Decimal
            ' The base is the year-0 salary from ImpStipendi, whatever Anno is passed here.
            StipLordo = Me.ImpStipendi(0, CodiceMansione, DataCalcolo)
            ' Each step is 2.5% of the base, rounded to cents; for example, a base of 1500 with 4
            ' steps gives 1500 × 4 × 2.5 / 100 = 150.
            ImpoSt = StipLordo * NumeroScatti * 2.5 / 100
            ImpoSt = Math.Round(ImpoSt, 2)
        Catch ex As Exception
            MostraErrore(ex, "Calcolo Scatti_Tutti", "")
            ' -1 marks an exception to the caller, as opposed to 0 for no steps or no salary
            ' found.
            Return -1
        End Try

        Return ImpoSt

    End Function


    '--------------------------------------
    'Imp Funzione che non c'è RIPARTIZIONE SCUOLA alla DataCalcolo con Mansione e parametro di inizio,
    '--------------------------------------
    Public Function ImpFunzione(ByVal Anno As Integer, ByVal CodiceMansione As Integer, ByVal DataCalcolo As DateTime) As Decimal
        On Error GoTo L0

        If Anno + 1 <= 0 Then
            Return 0

        End If
        ' Only dates from 1 January 1989 through 31 December 1995 are looked up; any date outside
        ' that window returns 0.
        If DataCalcolo > #12/31/1995# Then
            Return 0

        End If
        If DataCalcolo < DateSerial(1989, 1, 1) Then
            Return 0

        End If

        Dim Liv As Integer
        Liv = LivelloStipendio(CodiceMansione)
        Dim StringaFiltro As String
        ' Same exact-year, latest-start lookup as ImpStipendi, on the Funzione table.
        StringaFiltro = "anno = " & Anno & " and livello =" & Liv & " and datainizio <=#" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        Dim StringaOrdinamento As String = "DataInizio ASC"
        Dim rr As DataRow() = Ds_Stipendi.Tables("Funzione").Select(StringaFiltro, StringaOrdinamento)
        If rr.Length > 0 Then
            Return rr.Last.Item("Importo")
        Else
            Return 0
        End If
        Exit Function


L0:
        ' There is no Resume here, so after the message the function ends and returns the Decimal
        ' default of 0.
        ShowError()

    End Function

    '--------------------------------------
    'Imp Stipendio Base con Mansione e parametro di inizio
    '
    '-- --------------------------------
    Public Function LivelloStipendio(ByVal CodiceMansione As Integer) As Integer

        Dim MyRiga As DataRow
        ' Rows.Find searches by the table's primary key, so TabMansione must have one.
        MyRiga = Ds_Stipendi.Tables("TabMansione").Rows.Find(CodiceMansione)
        If Not (MyRiga Is Nothing) Then
            Return MyRiga.Item("LivelloStipendio")
        Else
            MessaggioErrore = "Errore nel codice della Mansione"
            ' Callers read -1 as "unknown job code"; only ImpContingenza checks it explicitly.
            Return -1
        End If

    End Function

    ''' <summary>
    ''' Reads the global Err object, so it only reports something useful when called from an On
    ''' Error handler.
    ''' </summary>
    Private Sub ShowError()
        Dim MsgString As String

        MsgString = "Si è verificato il seguente errore:" & vbTab & vbCr & vbCr
        ' ErrorToString adds the runtime description only when an error number is set; otherwise
        ' just the number, 0, is shown.
        If Err.Number > 0 Then
            MsgString &= ErrorToString() & vbCr
        End If

        MsgString &= "Numero: " & Err.Number

        MsgBox(MsgString)

    End Sub

    Public Sub MostraErrore(ByVal ex As Exception, ByVal Posizione As String, Optional ByVal NomeFunzione As String = "")
        Dim Testo As String = ""
        ' An empty Posizione gives a generic prefix; the box title is RegApplicazione, and
        ' NomeFunzione is appended after the exception message.
        If Posizione = "" Then
            Testo = "Errore Generico "
        Else
            Testo = Posizione & vbCrLf & "ERRORE: "
        End If
        MsgBox(Testo & ex.Message & vbCrLf & NomeFunzione, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, RegApplicazione)
    End Sub
End Class
