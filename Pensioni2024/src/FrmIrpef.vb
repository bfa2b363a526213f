' A Windows form that shows the tax-rate, reduction and deduction tables held in the IRPEF
' database, lets the user filter them by start date, and runs a trial calculation for a chosen
' date and amount. The constructor loads the query results into Ds_Archivi through CnIrpef, then
' binds one DataView per grid. The rate, work and pension views read tables exposed by
' ClsCalcolo_Tasse and ClsDetrazioniLavPens, while the reduction and family views read Ds_Archivi.
' The Sscelta selector index (0 to 6) is the shared key. ScegliTabellaDate uses it to pick the
' date list for LstDate, FiltraPerData to pick the view to filter, and CmdCalcola_Click to pick
' the calculation. Only indexes 0, 2 and 3 enable the calculation panel and produce a result.
Imports System.Data.Sql
Imports System.Data.OleDb
Imports System.IO
Imports GarmeTia
Imports CNPensST
Imports CNPensST.ClsTabelleDateStipendi
Public Class FrmIrpef

    ''' <summary>
    ''' Holds every result table CaricaDataSet loads; the reduction and family grids and their date
    ''' lists read straight from it.
    ''' </summary>
    Dim Ds_Archivi As New DataSet
    ''' <summary>
    ''' Assigned in CaricaDataSet from CAV_CalcoloTasse_Dll; InizializzaBinding reads its rate and
    ''' rate-date tables, so a Nothing value here ends in the NullReferenceException branch there.
    ''' </summary>
    Dim C_Tabellatasse_Dll As ClsCalcolo_Tasse
    Dim C_Irpef_Dll As New ClsIrpef
    ''' <summary>
    ''' Supplies both the employment and the pension deduction tables for choices 2 and 3, and
    ''' performs both of those trial calculations.
    ''' </summary>
    Dim C_DetrazioniLavDip_Dll As New ClsDetrazioniLavPens
    ''' <summary>
    ''' View behind LstDate; ScegliTabellaDate swaps its Table each time the selector changes.
    ''' </summary>
    Dim DvDate As New DataView
    Dim DvAliquoteIrpef As New DataView
    Dim DvDateAliquoteIrpef As New DataView
    Dim DvRiduzioni As New DataView
    Dim DvDateRiduzioni As New DataView
    Dim DvDetrazioniLav_DIP As New DataView
    Dim DvDateDetrazioniLav_DIP As New DataView
    Dim DvDetrazioniLav_Pens As New DataView
    Dim DvDateDetrazioniLav_Pens As New DataView
    Dim DvDetrazioniMoglie As New DataView
    Dim DvDateDetrazioniMoglie As New DataView
    Dim DvDetrazioniFigli As New DataView
    Dim DvDateDetrazioniFigli As New DataView
    Dim DvDetrazioniAltriFam As New DataView

    ''' <summary>
    ''' First folder EldazaCaricaIrpef checks for Irpef.mdb.
    ''' </summary>
    Dim CartellaIrpef As String
    Dim DataCorrenteIrpef As Long
    Dim DataCorrenteRiduzioni As Long
    Dim DataCorrenteDetLav As Long
    Dim DataCorrenteDetFam As Long
    Dim PosizioneDataBaseIrpef As String
    Dim NomeProgramma As String

    ''' <summary>
    ''' Order matters: CaricaDataSet must fill the dataset and set C_Tabellatasse_Dll before
    ''' InizializzaBinding points the views at those tables. Its Boolean result is not checked, so
    ''' binding runs even after a failed load.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        CaricaDataSet()
        InizializzaBinding()
    End Sub

    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()


    End Sub

    ''' <summary>
    ''' Builds one adapter per query, then opens CnIrpef once and fills them in sequence into named
    ''' tables of Ds_Archivi. The first failing Fill stops the rest and is reported through
    ''' MostraErrore. Each source is read twice: all rows ordered by Datainizio and ImportoFinale,
    ''' and the distinct start dates alone, which later feed LstDate.
    ''' </summary>
    Private Function CaricaDataSet() As Boolean

        C_Tabellatasse_Dll = CAV_CalcoloTasse_Dll
        Dim CmdSelect As String
        CmdSelect = "SELECT * From IRPEF ORDER BY Datainizio,ImportoFinale"
        Dim myCommand1 As New OleDb.OleDbCommand(CmdSelect, CnIrpef)
        Dim Da1 As New OleDb.OleDbDataAdapter(myCommand1)

        CmdSelect = "SELECT DISTINCT Datainizio From IRPEF ORDER BY Datainizio"
        Dim myCommand2 As New OleDb.OleDbCommand(CmdSelect, CnIrpef)
        Dim Da2 As New OleDb.OleDbDataAdapter(myCommand2)

        CmdSelect = "SELECT DISTINCT Datainizio From Riduzioni  ORDER BY Datainizio"
        Dim myCommand3 As New OleDb.OleDbCommand(CmdSelect, CnIrpef)
        Dim Da3 As New OleDb.OleDbDataAdapter(myCommand3)

        ' The join keeps only reductions whose CodiceRiduzione has a matching TipoRiduzioni row,
        ' and adds NomeRiduzione to each row.
        CmdSelect = "SELECT Riduzioni.*, TipoRiduzioni.NomeRiduzione FROM Riduzioni , TipoRiduzioni where Riduzioni.CodiceRiduzione = TipoRiduzioni.CodiceRiduzione;"
        Dim myCommand4 As New OleDb.OleDbCommand(CmdSelect, CnIrpef)
        Dim Da4 As New OleDb.OleDbDataAdapter(myCommand4)


        Dim Da5 As New OleDb.OleDbDataAdapter
        Dim Da6 As New OleDb.OleDbDataAdapter
        Dim Da7 As New OleDb.OleDbDataAdapter
        Dim Da8 As New OleDb.OleDbDataAdapter

        CmdSelect = "SELECT  *  From DetrazioniPensioni  ORDER BY Datainizio, ImportoFinale"
        Dim myCommand7 As New OleDb.OleDbCommand(CmdSelect, CnIrpef)
        Da7.SelectCommand = myCommand7
        CmdSelect = "SELECT DISTINCT Datainizio From DetrazioniPensioni  ORDER BY Datainizio"
        Dim myCommand8 As New OleDb.OleDbCommand(CmdSelect, CnIrpef)
        Da8.SelectCommand = myCommand8

        CmdSelect = "SELECT  *  From DetrazioniLavoro  ORDER BY Datainizio, ImportoFinale"
        Dim myCommand5 As New OleDb.OleDbCommand(CmdSelect, CnIrpef)
        Da5.SelectCommand = myCommand5
        CmdSelect = "SELECT DISTINCT Datainizio From detrazionilavoro  ORDER BY Datainizio"
        Dim myCommand6 As New OleDb.OleDbCommand(CmdSelect, CnIrpef)
        Da6.SelectCommand = myCommand6


        CmdSelect = "SELECT  *  From DetrazioniMoglie  ORDER BY Datainizio, ImportoFinale"
        Dim myCommand9 As New OleDb.OleDbCommand(CmdSelect, CnIrpef)
        Dim Da9 As New OleDb.OleDbDataAdapter(myCommand9)
        CmdSelect = "SELECT DISTINCT Datainizio From Detrazionimoglie  ORDER BY Datainizio"
        Dim myCommand10 As New OleDb.OleDbCommand(CmdSelect, CnIrpef)
        Dim Da10 As New OleDb.OleDbDataAdapter(myCommand10)

        CmdSelect = "SELECT  *  From DetrazioniFigli  ORDER BY Datainizio,ImportoFinale"
        Dim myCommand11 As New OleDb.OleDbCommand(CmdSelect, CnIrpef)
        Dim Da11 As New OleDb.OleDbDataAdapter(myCommand11)
        CmdSelect = "SELECT DISTINCT Datainizio From Detrazionifigli  ORDER BY Datainizio"
        Dim myCommand12 As New OleDb.OleDbCommand(CmdSelect, CnIrpef)
        Dim Da12 As New OleDb.OleDbDataAdapter(myCommand12)

        CmdSelect = "SELECT  *  From Detrazionialtrifamiliari  ORDER BY Datainizio,ImportoFinale"
        Dim myCommand13 As New OleDb.OleDbCommand(CmdSelect, CnIrpef)
        Dim Da13 As New OleDb.OleDbDataAdapter(myCommand13)
        CmdSelect = "SELECT DISTINCT Datainizio From Detrazionialtrifamiliari  ORDER BY Datainizio"
        Dim myCommand14 As New OleDb.OleDbCommand(CmdSelect, CnIrpef)
        Dim Da14 As New OleDb.OleDbDataAdapter(myCommand14)

        Try
            ' Opened explicitly so all Fill calls share one open connection; Finally closes it
            ' even when a Fill throws and Catch has already returned False.
            CnIrpef.Open()
            Da1.Fill(Ds_Archivi, "AliquoteIrpef")
            Da2.Fill(Ds_Archivi, "DateAliquoteIrpef")
            ' Filled as "Qriduzioni" but read back as "QRiduzioni"; DataSet table lookup ignores
            ' case when no other table name differs only by case.
            Da4.Fill(Ds_Archivi, "Qriduzioni")
            Da3.Fill(Ds_Archivi, "DateRiduzioni")

            Da7.Fill(Ds_Archivi, "DetrazioniPens")
            Da8.Fill(Ds_Archivi, "DateDetrazioniPens")
            Da5.Fill(Ds_Archivi, "DetrazioniLav")
            Da6.Fill(Ds_Archivi, "DateDetrazioniLav")

            Da9.Fill(Ds_Archivi, "DetrazioniMoglie")
            Da10.Fill(Ds_Archivi, "DateDetrazioniMoglie")
            Da11.Fill(Ds_Archivi, "DetrazioniFigli")
            Da12.Fill(Ds_Archivi, "DateDetrazioniFigli")
            Da13.Fill(Ds_Archivi, "DetrazioniAltriF")
            Da14.Fill(Ds_Archivi, "DateDetrazioniAltriF")

        Catch ex As Exception
            MostraErrore(ex, "Archivi", "")
            Return False
        Finally

            CnIrpef.Close()

        End Try

        ' The result is False when a load fails.
        Return True
    End Function
    ''' <summary>
    ''' Points each DataView at its source table and attaches the grids. The sort strings need
    ''' DataInizio and ImportoIniziale columns in the source tables. If a statement inside the Try
    ''' throws, the views after it get no table, yet the grid binding below still runs.
    ''' </summary>
    Public Sub InizializzaBinding()
        Try


        ' Rate views come from the calculation object, not from the AliquoteIrpef table loaded
        ' into Ds_Archivi.
        DvAliquoteIrpef.Table = C_Tabellatasse_Dll.TabAliquoteIrpef
        DvAliquoteIrpef.Sort = "DataInizio ASC,ImportoIniziale ASC"

        DvDateAliquoteIrpef.Table = C_Tabellatasse_Dll.TabDateIrpef
            DvDateAliquoteIrpef.Sort = "DataInizio ASC"

            DvDateDetrazioniLav_DIP.Table = C_DetrazioniLavDip_Dll.TabDateDetrazioniLav
            DvDateDetrazioniLav_DIP.Sort = "DataInizio ASC"

            DvDetrazioniLav_DIP.Table = C_DetrazioniLavDip_Dll.TabDetrazioniLav
            DvDetrazioniLav_DIP.Sort = "DataInizio ASC,ImportoIniziale ASC"

            DvDateDetrazioniLav_Pens.Table = C_DetrazioniLavDip_Dll.TabDateDetrazioniPens
            DvDateDetrazioniLav_Pens.Sort = "DataInizio ASC"
            DvDetrazioniLav_Pens.Table = C_DetrazioniLavDip_Dll.TabDetrazioniPens
            DvDetrazioniLav_Pens.Sort = "DataInizio ASC,ImportoIniziale ASC"


        DvRiduzioni.Table = Ds_Archivi.Tables("QRiduzioni")
        DvRiduzioni.Sort = "CodiceRiduzione ASC, DataInizio ASC"

        DvDateRiduzioni.Table = Ds_Archivi.Tables("DateRiduzioni")
        DvDateRiduzioni.Sort = "DataInizio ASC"

        ' The three family views get no Sort, so they keep the row order set by the query: start
        ' date, then ImportoFinale.
        DvDetrazioniMoglie.Table = Ds_Archivi.Tables("DetrazioniMoglie")

        DvDetrazioniFigli.Table = Ds_Archivi.Tables("DetrazioniFigli")

        DvDetrazioniAltriFam.Table = Ds_Archivi.Tables("DetrazioniAltriF")
        Catch ex As NullReferenceException
            MsgBar("Aliquote Irpef non trovate", 0)
        Catch ex As Exception
            MostraErrore(ex, "Archivi", "")

        End Try

            ' With auto-generation off, these four grids show only the columns already defined on
            ' them. The three family grids below build their columns from their tables.
            GrdAliquoteIrpef.AutoGenerateColumns = False
        GrdAliquoteIrpef.DataSource = DvAliquoteIrpef
        GrdRiduzioni.AutoGenerateColumns = False
        GrdRiduzioni.DataSource = DvRiduzioni
        GrdDetrazioniLav_Dip.AutoGenerateColumns = False
        GrdDetrazioniLav_Dip.DataSource = DvDetrazioniLav_DIP
        GrdDetrazioniLav_Pens.AutoGenerateColumns = False
        GrdDetrazioniLav_Pens.DataSource = DvDetrazioniLav_Pens
        GrdDetrazioneMoglie.DataSource = DvDetrazioniMoglie
        GrdDetrazioneFigli.DataSource = DvDetrazioniFigli
        GrdDetrazioneAltriFam.DataSource = DvDetrazioniAltriFam

    End Sub

    Private Sub FrmIrpef_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        MsgBar("Carico il quadro", 0)

        ' The edit buttons stay visible only when NomeProgramma equals "GestioneArchiviStipendi";
        ' an unset value compares as different.
        If NomeProgramma <> "GestioneArchiviStipendi" Then
            CmdElimina.Visible = False
            CmdNuovo.Visible = False
            CmdSalva.Visible = False
            CmdAggiungi.Visible = False
            CmdEdit.Visible = False
        End If

        ' Disabled first; ScegliTabellaDate enables it again for selector indexes 0, 2 and 3.
        PnlCalcolo.Enabled = False
        CkPerData.Checked = True
        ScegliTabellaDate()
        ' The text is written day first. CmdCalcola parses it with Date.TryParse in the current
        ' culture's order.
        MtxtData.Text = DatiAnagrafe.DataPensione.ToString("dd/MM/yyyy")

    End Sub

    Private Sub Sscelta_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Sscelta.SelectedIndexChanged
        ScegliTabellaDate()
    End Sub
    ''' <summary>
    ''' Fills LstDate with the start dates of the table chosen in Sscelta. The list drops its
    ''' binding before DvDate.Table changes and is rebound at the end. The three calculable choices
    ''' copy their sorted date views with ToTable, so dates appear in ascending order. The others
    ''' bind the Ds_Archivi date tables directly, whose order comes from the query. An index outside
    ''' 0 to 6 leaves the previous table in DvDate.
    ''' </summary>
    Private Sub ScegliTabellaDate()
        Try

            PnlCalcolo.Enabled = False
            LstDate.DataSource = Nothing
            Select Case Sscelta.SelectedIndex
                Case 0
                    DvDate.Table = DvDateAliquoteIrpef.ToTable

                    PnlCalcolo.Enabled = True
                Case 1
                    DvDate.Table = Ds_Archivi.Tables("DateRiduzioni")

                Case 2
                    DvDate.Table = DvDateDetrazioniLav_DIP.ToTable

                    PnlCalcolo.Enabled = True
                Case 3
                    DvDate.Table = DvDateDetrazioniLav_Pens.ToTable

                    PnlCalcolo.Enabled = True
                Case 4
                    DvDate.Table = Ds_Archivi.Tables("DateDetrazioniMoglie")

                Case 5
                    DvDate.Table = Ds_Archivi.Tables("DateDetrazioniFigli")
                Case 6
                    DvDate.Table = Ds_Archivi.Tables("DateDetrazioniAltriF")

            End Select
            LstDate.DisplayMember = "DataInizio"
            LstDate.ValueMember = "DataInizio"
            LstDate.DataSource = DvDate
        Catch ex As Exception
            ShowError()
        End Try

    End Sub
    ''' <summary>
    ''' Shows only the rows of the selected table whose DataInizio equals the given date. The date
    ''' is written in invariant month/day/year form between # marks, the literal form DataView
    ''' filters expect: 1 March 2007 becomes "DataInizio = #03/01/2007#". The literal carries no
    ''' time, so a stored start date with a time of day would not match. _Nome is not read; the view
    ''' is chosen by Sscelta.SelectedIndex.
    ''' </summary>
    Private Sub FiltraPerData(_DataCorrente As Date, ByRef _Nome As String)
        Try

            GrdAliquoteIrpef.Columns(0).Visible = False
            Dim FilterExpression As String
            FilterExpression = "DataInizio = #" & _DataCorrente.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"

            Select Case Sscelta.SelectedIndex
                Case 0
                    ' For start dates up to 31 December 2001 the three amount columns show whole
                    ' numbers (N0); from 2002 on they show two decimals (N2).
                    If _DataCorrente <= #12/31/2001# Then
                        GrdAliquoteIrpef.Columns("ImportoIniziale").DefaultCellStyle.Format = "N0"
                        GrdAliquoteIrpef.Columns("ImportoFinale").DefaultCellStyle.Format = "N0"
                        GrdAliquoteIrpef.Columns("ImpostaMassima").DefaultCellStyle.Format = "N0"

                    Else
                        GrdAliquoteIrpef.Columns("ImportoIniziale").DefaultCellStyle.Format = "N2"
                        GrdAliquoteIrpef.Columns("ImportoFinale").DefaultCellStyle.Format = "N2"
                        GrdAliquoteIrpef.Columns("ImpostaMassima").DefaultCellStyle.Format = "N2"
                    End If
                    DvAliquoteIrpef.RowFilter = Nothing
                    DvAliquoteIrpef.RowFilter = FilterExpression

                Case 1
                    DvRiduzioni.RowFilter = Nothing
                    DvRiduzioni.RowFilter = FilterExpression

                Case 2
                    DvDetrazioniLav_DIP.RowFilter = Nothing
                    DvDetrazioniLav_DIP.RowFilter = FilterExpression
                Case 3
                    DvDetrazioniLav_Pens.RowFilter = Nothing
                    DvDetrazioniLav_Pens.RowFilter = FilterExpression
                Case 4
                    DvDetrazioniMoglie.RowFilter = Nothing
                    DvDetrazioniMoglie.RowFilter = FilterExpression

                Case 5


                    DvDetrazioniFigli.RowFilter = Nothing

                    DvDetrazioniFigli.RowFilter = FilterExpression

                Case 6


                    DvDetrazioniAltriFam.RowFilter = Nothing

                    DvDetrazioniAltriFam.RowFilter = FilterExpression

            End Select

        Catch ex As Exception
            ShowError()
        End Try
    End Sub
    ''' <summary>
    ''' Checked clears every date filter and disables LstDate so all dates show at once, and shows
    ''' the first column of six grids; the other-family grid is left as it is. Unchecking re-enables
    ''' the list and hides those columns but restores no filter. The views stay unfiltered until a
    ''' date is picked again.
    ''' </summary>
    Private Sub CkTutti_CheckedChanged(sender As Object, e As EventArgs) Handles CkTutti.CheckedChanged
        Select Case CkTutti.Checked


            Case True
                DvAliquoteIrpef.RowFilter = Nothing

                DvRiduzioni.RowFilter = Nothing

                DvDetrazioniLav_DIP.RowFilter = Nothing

                DvDetrazioniLav_Pens.RowFilter = Nothing

                DvDetrazioniMoglie.RowFilter = Nothing

                DvDetrazioniFigli.RowFilter = Nothing

                DvDetrazioniAltriFam.RowFilter = Nothing


                LstDate.Enabled = False
                GrdAliquoteIrpef.Columns(0).Visible = True
                GrdRiduzioni.Columns(0).Visible = True
                GrdDetrazioniLav_Dip.Columns(0).Visible = True
                GrdDetrazioniLav_Pens.Columns(0).Visible = True
                GrdDetrazioneMoglie.Columns(0).Visible = True
                GrdDetrazioneFigli.Columns(0).Visible = True

            Case False

                LstDate.Enabled = True
                GrdAliquoteIrpef.Columns(0).Visible = False
                GrdRiduzioni.Columns(0).Visible = False
                GrdDetrazioniLav_Dip.Columns(0).Visible = False
                GrdDetrazioniLav_Pens.Columns(0).Visible = False
                GrdDetrazioneMoglie.Columns(0).Visible = False
                GrdDetrazioneFigli.Columns(0).Visible = False


        End Select
    End Sub

    ''' <summary>
    ''' The late-bound sender.focus resolves to Control.Focus, which tries to move focus to the list
    ''' and returns False when it cannot, such as while the list is disabled; the change is then
    ''' ignored. The list's Text, the displayed date, is converted to Date in the current culture,
    ''' and a failed conversion is caught and reported.
    ''' </summary>
    Private Sub LstDate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LstDate.SelectedIndexChanged
        If sender.focus = False Then Exit Sub
        Try


            Dim dataelab As Date
            dataelab = sender.text
            Dim chiave As String
            ' TabIndex is the control's tab order, not the selected choice; FiltraPerData ignores
            ' this value anyway.
            chiave = Sscelta.TabIndex.ToString
            FiltraPerData(dataelab, chiave)


        Catch ex As Exception
            MostraErrore(ex, "Cambio Indice", "")
        End Try
    End Sub
    Private Sub AggiornaColonne()
        Dim Indice As Integer = Sscelta.SelectedIndex
        Select Case Indice
            Case 0

        End Select

    End Sub

    ''' <summary>
    ''' Looks for Irpef.mdb in CartellaIrpef, then the startup folder, then its Archivi subfolder,
    ''' and sets DatabaseIrpef to the first match. Failing all three, it calls TrovaArchivi; when
    ''' that returns True a Yes/No prompt follows. Yes leaves through Exit Function, which gives the
    ''' default result False. Every other path returns True.
    ''' </summary>
    Private Function EldazaCaricaIrpef() As Boolean
        Dim Percorso As String = ""
        If My.Computer.FileSystem.FileExists(CartellaIrpef & "\Irpef.mdb")
            DatabaseIrpef = CartellaIrpef & "\Irpef.mdb"

        ElseIf My.Computer.FileSystem.FileExists(Application.StartupPath & "\Irpef.mdb")
            DatabaseIrpef = Application.StartupPath & "\Irpef.mdb"
        ElseIf My.Computer.FileSystem.FileExists(Application.StartupPath & "\Archivi\Irpef.mdb")


            DatabaseIrpef = Application.StartupPath & "\Archivi\Irpef.mdb"
        Else

            If TrovaArchivi(CartellaArchivi, "Irpef.mdb", Percorso, DatabaseIrpef) Then
                Dim Risp As MsgBoxResult = MsgBox("File non trovato , riprovo?", MsgBoxStyle.YesNo, "Attenzione")

                If Risp = vbYes Then
                    Exit Function
                Else
                    MsgBox("Archivio IRPEF non impostato", MsgBoxStyle.Exclamation, "Attenzione")

                End If


            End If

        End If

        Return True
    End Function


    ''' <summary>
    ''' Same flow as LstDate_SelectedIndexChanged, but it passes the sender's name and has no Try,
    ''' so text that cannot become a Date raises out of the handler.
    ''' </summary>
    Private Sub EldazaLstDateAliquoteIrpef_SelectedIndexChanged(sender As Object, e As EventArgs)
        If sender.focus = False Then Exit Sub

        Dim dataelab As Date
        dataelab = sender.text
        Dim chiave As String
        chiave = sender.name
        FiltraPerData(dataelab, chiave)

    End Sub

    ''' <summary>
    ''' Validates the date and amount, shows the taxable amount, then runs the calculation chosen in
    ''' Sscelta. The date must be exactly ten characters, like the dd/MM/yyyy text Load writes, and
    ''' must parse in the current culture. The amount must parse as a non-negative Decimal, so zero
    ''' is accepted.
    ''' </summary>
    Private Sub CmdCalcola_Click(sender As Object, e As EventArgs) Handles CmdCalcola.Click
        ' The monthly label is not cleared here, so choices that compute nothing leave the
        ' previous monthly figure on screen.
        EtiRisultatoCalcolo.Text = ""
        EtiTipoCalcolo.Text = ""
        EtiImponibile.Text = ""
        If MTxtImporto.Text = "" Or MtxtData.Text = "" Then
            EtiRisultatoCalcolo.Text = "Dati Insufficienti"
            Exit Sub
        End If
        ' Decimal.TryParse overwrites -1000, setting zero on failure, and the method then exits.
        Dim Importo As Decimal = -1000
        Dim Dataelab As Date = Nothing
        Dim Percentuale As String = ""
        '------------- Leggo i dati inseriti
        Try
            Dim sData As String
            sData = MtxtData.Text
            If Len(sData) <> 10 Then
                EtiRisultatoCalcolo.Text = "Data Errata"
                Exit Sub
            End If
            If Date.TryParse(sData, Dataelab) = False Then
                EtiRisultatoCalcolo.Text = "Data Errata"
                Exit Sub
            End If
        Catch ex As Exception
            MostraErrore(ex, "Calcolo", "")
            Exit Sub
        End Try
        Try
            Dim sImporto As String
            sImporto = Trim(MTxtImporto.Text)
            If Decimal.TryParse(sImporto, Importo) = False Then
                EtiRisultatoCalcolo.Text = "Importo Errato"
                Exit Sub
            End If
            If Importo < 0 Then
                EtiRisultatoCalcolo.Text = "Importo Errato"
                Exit Sub
            End If


        Catch ex As Exception
            MostraErrore(ex, "Calcolo", "")
            Exit Sub
        End Try
        Try

            EtiImponibile.Text = Importo.ToString("N2")
            Select Case Sscelta.SelectedIndex
                Case 0
                    EtiTipoCalcolo.Text = "Calcolo Irpef"
                    Dim RisultatoCalcolo As Decimal
                    RisultatoCalcolo = C_Irpef_Dll.Importo_Irpef(Dataelab, Importo)
                    EtiRisultatoCalcolo.Text = RisultatoCalcolo.ToString("N2")
                    ' The monthly figure is the annual result divided by 12, e.g. 3,000.00 becomes
                    ' 250.00; Decimal division keeps the exact quotient until N2 rounds it for
                    ' display.
                    EtiRisultatoCalcolo_Mensile.Text = (RisultatoCalcolo / 12).ToString("N2")

                ' Index 1 and indexes 4 to 6 run no calculation; only the taxable amount label is
                ' filled.
                Case 1

                Case 2
                    EtiTipoCalcolo.Text = "Detrazioni lavoro"
                    Dim RisultatoCalcolo As Decimal
                    ' "LavDip" and "Pens" select employment or pension deduction rules in the same
                    ' method; Percentuale is passed in but never shown on the form.
                    RisultatoCalcolo = C_DetrazioniLavDip_Dll.DetrazioniLavDip_Pens(Dataelab, Importo, "LavDip", Percentuale)
                    EtiRisultatoCalcolo.Text = RisultatoCalcolo.ToString("N2")
                    EtiRisultatoCalcolo_Mensile.Text = (RisultatoCalcolo / 12).ToString("N2")
                Case 3
                    EtiTipoCalcolo.Text = "Detrazioni Pensione"
                    Dim RisultatoCalcolo As Decimal
                    RisultatoCalcolo = C_DetrazioniLavDip_Dll.DetrazioniLavDip_Pens(Dataelab, Importo, "Pens", Percentuale)
                    EtiRisultatoCalcolo.Text = RisultatoCalcolo.ToString("N2")
                    EtiRisultatoCalcolo_Mensile.Text = (RisultatoCalcolo / 12).ToString("N2")
                Case 4


                Case 5


                Case 6


            End Select

        Catch ex As Exception
            ShowError()
        End Try
    End Sub
End Class
