' Runs a salary placement calculation as of 1 September 2000 from an employee's legal and economic
' seniority, shows the results, and stores them as two service rows. CmdDatiInizialiCarriera_Click
' fills the seniority text boxes through a modal dialog, and CmdCalcola_Click turns them into
' months and days and passes them to VbInquadramenti.InquadramentoDSGA along with a fresh row of
' the InquadroDSGA table. InizializzaBinding ties the result labels to that shared table, and the
' TextChanged handlers copy several of those labels into second labels. CmdInserisci_Click checks
' the employee data, then reads the first InquadroDSGA row and adds rows to the ServiziRuolo table
' of VbAvvioPensione.DsArcPensDip, so a calculation must come before an insert.
Partial Public Class FrmDSGATemporizzazione_2000
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Binds each result label's Text to a column of InquadroDSGA, so the labels refresh whenever
    ''' the table's data changes. Amount columns turn on formatting with a null value of 0 and the
    ''' "N0" format, which means thousands separators and no decimals. Columns bound with only three
    ''' arguments show their raw value without formatting. The method must run once per form
    ''' instance, because adding a second Text binding to the same label raises an error.
    ''' </summary>
    Private Sub InizializzaBinding()
        ' Because the handler ends in Resume Next, a binding that fails, for example because of a
        ' wrong column name, is reported and the remaining labels are still bound.
        On Error GoTo ErrorHandler
        ' Dates are bound with formatting enabled but no format string, so they appear in the
        ' current culture's default date format.
        EtiDataCalcolo.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA"), "DataCalcolo", True)
        EtiStipInDirettAmm.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA"), "StipInizDirettAmm", True, DataSourceUpdateMode.OnValidation, 0, "N0")
        EtiStipInRespAmm.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA"), "StipInizRespAmm", True, DataSourceUpdateMode.OnValidation, 0, "N0")
        EtiDiffStipIn.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA"), "DiffStipIn", True, DataSourceUpdateMode.OnValidation, 0, "N0")
        EtiDiffStipIn70.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA"), "DiffStipIn70", True, DataSourceUpdateMode.OnValidation, 0, "N0")
        EtiStipGodRespAmm.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA"), "StipGodimRespAmm", True, DataSourceUpdateMode.OnValidation, 0, "N0")

        EtiStipClasseSuccRes.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA"), "StipClasseSuccRes", True, DataSourceUpdateMode.OnValidation, 0, "N0")
        EtiStipInquadroIniziale.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA"), "StipInquadroInizDirAmm", True, DataSourceUpdateMode.OnValidation, 0, "N0")
        EtiStipTotAssegn.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA"), "StipTotAssegn", True, DataSourceUpdateMode.OnValidation, 0, "N0")
        ' Month, day, year and class columns are bound without formatting, so their text is the
        ' value's plain ToString.
        EtiMesiClasse.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA"), "MesiClasse")
        EtiMesiMaturati.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA"), "MesiMaturati")
        EtiRateoMatStipRes.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA"), "StipRateoMaturatoRes", True, DataSourceUpdateMode.OnValidation, 0, "N0")
        EtiDifStipRes.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA"), "DifStipClasRes", True, DataSourceUpdateMode.OnValidation, 0, "N0")
        EtiStipMatRes.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA"), "StipAnzianMatRes", True, DataSourceUpdateMode.OnValidation, 0, "N0")
        EtiClasseAssegnata.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA"), "ClasseAssegnata")
        EtiAdPesona.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA"), "AdPersona", True, DataSourceUpdateMode.OnValidation, 0, "N0")
        EtiStipSupDir.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA"), "StipSupDir", True, DataSourceUpdateMode.OnValidation, 0, "N0")
        EtiStipInfDir.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA"), "StipInfDir", True, DataSourceUpdateMode.OnValidation, 0, "N0")
        EtiDifStipDir.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA"), "DifStipDir", True, DataSourceUpdateMode.OnValidation, 0, "N0")
        EtiDiffStipTemporizza.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA"), "DiffStipTemporizza", True, DataSourceUpdateMode.OnValidation, 0, "N0")


        EtiClasseDirInf.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA"), "ClasseDirInf")
        EtiClasseDirSup.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA"), "ClasseDirSup")
        EtiGiorniDellaClasse.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA"), "GiorniDellaClasse")
        EtiGiorniMaturati.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA"), "GiorniMaturati")
        EtiAnniTemp.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA"), "AnniTemp")
        EtiMesiTemp.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA"), "MesiTemp")
        EtiGiorniTemp.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA"), "GiorniTemp")
        EtiAnniTot.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA"), "AnniTot")
        EtiMesiTot.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA"), "MesiTot")
        EtiGiorniTot.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA"), "GiorniTot")
        EtiDataCambioClasse.DataBindings.Add("Text", VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA"), "DataProssimocambio", True)
        Exit Sub
ErrorHandler:
        VBGenerali.ShowError()
        Resume Next
    End Sub
    ''' <summary>
    ''' Resets the shared DatiInserimento structure before the dialog opens, so the dialog starts
    ''' from zero seniority and a reference date of 1 September 2000 rather than from earlier
    ''' values.
    ''' </summary>
    Private Sub CmdDatiInizialiCarriera_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdDatiInizialiCarriera.Click
        With VBStrutture.DatiInserimento
            '*** Istruizioni ***
            .DataRiferimento = DateSerial(2000, 9, 1)
            .MesiTot = 0
            .AnniTot = 0
            .MesiGiur = 0
            .AnniGiur = 0
            .MesiEcon = 0
            .AnniEcon = 0
        End With

        ' EtiChiamante is set before ShowDialog so that the dialog can read it while it is open.
        FrmDatiInizialiInput.EtiChiamante.Text = "2"
        FrmDatiInizialiInput.ShowDialog()
        ' ShowDialog is modal, so these lines run only after the dialog closes, and they copy back
        ' whatever it left in DatiInserimento. The days boxes are not touched here.
        With VBStrutture.DatiInserimento
            TxtAnniEconomici.Text = .AnniEcon.ToString
            TxtAnniGiuridici.Text = .AnniGiur.ToString
            TxtMesiEconomici.Text = .MesiEcon.ToString
            TxtMesiGiuridici.Text = .MesiGiur.ToString
        End With
    End Sub
    Private Sub CmdStampa_Click() Handles CmdStampa.Click
        On Error GoTo Errore

        Exit Sub

Errore:
        Dim errMessage = "Impossibile stampare il form."
        MsgBox(errMessage)
        Resume Next
    End Sub

    ''' <summary>
    ''' Each of these TextChanged handlers mirrors a bound label into a duplicate label. Because the
    ''' binding sets Text, a new calculation reaches the duplicates as well.
    ''' </summary>
    Private Sub EtiAnniTemp_Change() Handles EtiAnniTemp.TextChanged
        EtiAnniTemp1.Text = EtiAnniTemp.Text
    End Sub

    Private Sub EtiClasseDirInf_Change() Handles EtiClasseDirInf.TextChanged
        EtiClasseDirInf1.Text = EtiClasseDirInf.Text
    End Sub

    Private Sub EtiDiffStipIn70_Change() Handles EtiDiffStipIn70.TextChanged
        EtiDiffStipIn7001.Text = EtiDiffStipIn70.Text
    End Sub

    Private Sub EtiDiffStipTemporizza_Change() Handles EtiDiffStipTemporizza.TextChanged
        EtiDiffStipTemporizza1.Text = EtiDiffStipTemporizza.Text
    End Sub

    Private Sub EtiDifStipDir_Change() Handles EtiDifStipDir.TextChanged
        EtiDifStipDir1.Text = EtiDifStipDir.Text
    End Sub

    Private Sub EtiDifStipRes_Change()
    End Sub

    Private Sub EtiGiorniDellaClasse_Change() Handles EtiGiorniDellaClasse.TextChanged
        EtiGiorniDellaClasse1.Text = EtiGiorniDellaClasse.Text
    End Sub

    Private Sub EtiGiorniTemp_Change() Handles EtiGiorniTemp.TextChanged
        EtiGiorniTemp1.Text = EtiGiorniTemp.Text
    End Sub


    ''' <summary>
    ''' The rate label is copied into EtiStipMatRes01, while EtiStipMatRes is copied into
    ''' EtiMatStipRes01 further down. The two target names differ.
    ''' </summary>
    Private Sub EtiRateoMatStipRes_Change() Handles EtiRateoMatStipRes.TextChanged
        EtiStipMatRes01.Text = EtiRateoMatStipRes.Text
    End Sub

    Private Sub EtiMesiTemp_Change() Handles EtiMesiTemp.TextChanged
        EtiMesiTemp1.Text = EtiMesiTemp.Text
    End Sub

    Private Sub EtiStipClasseSuccRes_Change() Handles EtiStipClasseSuccRes.TextChanged
        EtiStipClasseSuccRes2.Text = EtiStipClasseSuccRes.Text
    End Sub

    ''' <summary>
    ''' This value is copied into two duplicate labels.
    ''' </summary>
    Private Sub EtiStipGodRespAmm_Change() Handles EtiStipGodRespAmm.TextChanged
        EtiStipGodRespAmm1.Text = EtiStipGodRespAmm.Text
        EtiStipGodRespAmm2.Text = EtiStipGodRespAmm.Text
    End Sub


    Private Sub EtiStipInquadroIniziale_Change() Handles EtiStipInquadroIniziale.TextChanged
        EtiStipInquadroIniziale01.Text = EtiStipInquadroIniziale.Text
    End Sub

    Private Sub EtiStipInRespAmm_Change() Handles EtiStipInRespAmm.TextChanged
        EtiStipInRespAmm1.Text = EtiStipInRespAmm.Text
        EtiStipInRespAmm01.Text = EtiStipInRespAmm.Text
    End Sub

    Private Sub EtiStipMatRes_Change() Handles EtiStipMatRes.TextChanged
        EtiMatStipRes01.Text = EtiStipMatRes.Text
    End Sub

    ''' <summary>
    ''' The calculation date and the class length of 3 years and 12 months are fixed here and are
    ''' not read from the form.
    ''' </summary>
    Private Sub CmdCalcola_Click() Handles CmdCalcola.Click
        Dim datacalc As Date = DateSerial(2000, 9, 1)
        Dim AnniClasse As Integer = 3
        Dim MesiClasse As Integer = 12
        ' These starting values are replaced at once by the text box values below.
        Dim MessiGiurMat As Integer = 120
        Dim GiorniGiurMat As Integer = 24

        ' Val reads the leading number and ignores the locale, and empty or non-numeric text gives
        ' 0. For example, 2 years and 5 months gives 5 + 2*12 = 29 months. With "1,5" Val stops at
        ' the comma and returns 1.
        MessiGiurMat = Val(TxtMesiGiuridici.Text) + Val(TxtAnniGiuridici.Text) * 12
        GiorniGiurMat = Val(TxtGiorniGiuridici.Text)
        ' Economic seniority uses the same conversion: years*12 + months.
        Dim MessiEconMat As Integer = Val(TxtAnniEconomici.Text) * 12 + Val(TxtMesiEconomici.Text)
        Dim GiorniEconMat As Integer = Val(TxtGiorniEconomici.Text)

        ' Clearing removes any earlier result. If the calculation adds no row, the table stays
        ' empty and CmdInserisci_Click refuses to save.
        VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA").Clear()
        Dim Rigainquadra As DataRow = VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA").NewRow
        ' The new row is handed to InquadramentoDSGA together with the seniority, the class
        ' length, the date and 0. It is not added to the table here.
        VbInquadramenti.InquadramentoDSGA(MessiGiurMat, GiorniGiurMat, MessiEconMat, GiorniEconMat, AnniClasse, MesiClasse, datacalc, Rigainquadra, 0)

    End Sub

    ''' <summary>
    ''' Saves the current calculation as two ServiziRuolo rows: one starting at the calculation date
    ''' with the assigned class, and one starting at the next change date with the following class.
    ''' </summary>
    Private Sub CmdInserisci_Click() Handles CmdInserisci.Click

        On Error GoTo Errore
        '*** Controlla se ci sono dati da memorizzare
        If VbInquadramenti.DsInquadramenti.InquadroDSGA.Rows.Count = 0 Then
            ' Stops here when no calculation has filled InquadroDSGA, because the steps below read
            ' Rows(0).
            MsgBox("Impossibile memorizzare dati mancanti", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If

        If VbAvvioPensione.DatiAnagrafe.CodiceDipende = "" Then
            MsgBox("Impossibile memorizzare fornire il codice del dipendente", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If

        ' DateValue parses the stored text in the current culture. Text it cannot parse raises an
        ' error, and the handler below reports it.
        If DateSerial(2001, 9, 1) <= DateValue(VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica) Then
            MsgBox("Impossibile memorizzare la data  di immissione in ruolo deve essere precedente al settembre 2000", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If
        Dim CodiceLavoratore = VbAvvioPensione.DatiAnagrafe.CodiceDipende
        ' Registers the employee code first if it is not yet stored, so the service rows below
        ' refer to a known employee.
        If VBLeggeArchivi.ControllaMemorizzazioneCodice(CodiceLavoratore) = False Then
            VBLeggeArchivi.SalvaDipende(CodiceLavoratore, "", 0)
        End If

        '*** controllo data.....
        Dim DatainizioRuolo As Date = EtiDataCalcolo.Text
        ' EtiDataCalcolo.Text is converted to a date through the current culture. The start date
        ' must be strictly later than the hiring date, so equal dates are also rejected.
        If DatainizioRuolo <= DateValue(VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica) Then
            MsgBox("Impossibile memorizzare la data  di immissione in ruolo deve precedente alla data 01/09/2001", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If
        ' These fixed codes are written to both new rows.
        Dim CodiceMansione As Integer = 12
        Dim codicemotivazione = 100
        Dim ContrattoSvolto As Integer = 36

        '*** controllo se già presente una data....
        Dim query1 = "CodiceLavoratore like '" & CodiceLavoratore.Replace("'", "''") & "' and datainizio >=#" & DatainizioRuolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        ' The filter finds this employee's rows that start on or after the new start date. The
        ' date is written as M/dd/yyyy in the invariant culture, the form DataTable expression
        ' literals expect, so 1 September 2000 becomes #9/01/2000#. Single quotes in the code are
        ' doubled so the code stays inside the string literal.
        Dim ArrRichiesti = VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").Select(query1)

        '*** Se la trova non è possibile memorizzare
        If ArrRichiesti.Length > 0 Then
            ' The user decides whether to overwrite. Answering No keeps the existing rows and
            ' saves nothing.
            Dim Messaggio As String
            Messaggio = "Dato presente in memoria," & ControlChars.CrLf
            Messaggio = Messaggio & " la memorizzazione cancella i dati utili allo stipendio" & ControlChars.CrLf
            Messaggio = Messaggio & "Proseguo?"
            Dim infouscita As MsgBoxResult = MsgBox(Messaggio, MsgBoxStyle.YesNo, "Attenzione")
            '*** decide cosa fare....
            If infouscita <> MsgBoxResult.Yes Then
                MsgBox("Inserimento annullato", MsgBoxStyle.Information, "Attenzione")
                '*** esce *** 
                Exit Sub
            End If
            '*** se c'è un dato uguale lo cancella
            Dim ArrdaCanc() = VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").Select(query1)
            ' Delete marks each matched row as deleted, and rows added but never accepted are
            ' removed outright. Either way, a later Select no longer returns them, and the new
            ' rows take their place.
            For Each trovato In ArrdaCanc
                trovato.Delete()
            Next
        End If

        '*** memorizzazione  della prima classe
        Dim AdPersonam As Decimal = VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA").Rows(0)("AdPersona")
        ' Both values come from the first calculation row. A DBNull in either column makes the
        ' conversion fail, which sends control to the error handler before any row is added.
        Dim ClasseAssegn As Integer = VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA").Rows(0)("ClasseAssegnata")
        Dim ClasseSucc As Integer

        Dim PosizioneStipendiale As Integer = 0

        Dim importoaggiuntivopensione As Decimal = 0

        '*** MEMORIZZAZIONE 
        '****TABELLA SERVIZI ***
        Dim datanew As DataRow = VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").NewRow
        ' The class year is taken from the label text through Val, not from the table. The label
        ' shows ClasseAssegnata unformatted.
        Dim AnnoClasse As Double = Val(EtiClasseAssegnata.Text)
        datanew("CodiceLavoratore") = CodiceLavoratore
        datanew("DataInizio") = DatainizioRuolo
        datanew("CodiceMansione") = CodiceMansione
        datanew("Codicemotivazione") = codicemotivazione
        datanew("OrarioSvolto") = ContrattoSvolto
        datanew("AnnoClasseStipendio") = AnnoClasse
        ' The class name is computed from the start date and the class year.
        datanew("NomeClasseStipendio") = VbCarriera.Nomeclasse95(DatainizioRuolo, AnnoClasse)
        datanew("posizionestipendio") = PosizioneStipendiale
        datanew("importoadpersonam") = AdPersonam
        datanew("importoaggiuntivopensione") = importoaggiuntivopensione

        VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").Rows.Add(datanew)
        '*** memorizzazione  della classe successiva

        DatainizioRuolo = EtiDataCambioClasse.Text

        ' ClasseSucc and DataProssimoCambio come from the table. The second row's DataInizio uses
        ' the table value, while its class name uses DatainizioRuolo, which was just parsed from
        ' the label bound to that same column.
        ClasseSucc = VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA").Rows(0)("ClasseSucc")
        Dim DataCambio As Date = VbInquadramenti.DsInquadramenti.Tables("InquadroDSGA").Rows(0)("DataProssimoCambio")

        '*** seconda riga della tabella *** 
        datanew = VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").NewRow
        datanew("CodiceLavoratore") = CodiceLavoratore
        datanew("DataInizio") = DataCambio
        datanew("CodiceMansione") = CodiceMansione
        datanew("Codicemotivazione") = codicemotivazione
        datanew("OrarioSvolto") = ContrattoSvolto
        datanew("AnnoClasseStipendio") = ClasseSucc
        datanew("NomeClasseStipendio") = VbCarriera.Nomeclasse95(DatainizioRuolo, ClasseSucc)
        ' The second row stores zero position, zero ad personam amount and zero additional amount,
        ' unlike the first row.
        datanew("posizionestipendio") = 0
        datanew("importoadpersonam") = 0
        datanew("importoaggiuntivopensione") = 0
        VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").Rows.Add(datanew)


        Exit Sub
Errore:
        ' Both codes are treated as "date already present" and stop the save. This can happen
        ' after the first row was already added. Any other error is shown and the save stops.
        Select Case Err.Number
            Case -214732571, 3022
                MsgBox("Impossibile inserire la data è già presente in memoria", MsgBoxStyle.Critical, "Attenzione")
                Exit Sub
        End Select
        If Err.Number = -214732571 Then Exit Sub
        VBGenerali.ShowError()
        Exit Sub
    End Sub
    ''' <summary>
    ''' Returns False only when no employee code is set. Otherwise it makes sure an Anagrafe row
    ''' exists and returns True, including when it had to add one. Rows.Find searches by primary
    ''' key, so Anagrafe must have a primary key defined, or Find throws.
    ''' </summary>
    Private Function ControlloMemorizzazione() As Boolean
        Dim CodiceLavoratore = VbAvvioPensione.DatiAnagrafe.CodiceDipende
        If CodiceLavoratore = "" Then
            MsgBox("Nessun codice lavoratore, impossibile continuare", MsgBoxStyle.Critical, "Attenzione")
            Return False
        End If
        '*** Controlla il codice se non c'è lo inserisce Tabella DIPENDE
        Dim rigaDip As DataRow = VbAvvioPensione.DsArcPensDip.Tables("Anagrafe").Rows.Find(CodiceLavoratore)
        If rigaDip Is Nothing Then
            VBLeggeArchivi.SalvaDipende(CodiceLavoratore, "", 0)
        End If
        Return True

    End Function

End Class
