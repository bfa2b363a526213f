' Maintains the pre-role service periods of the worker selected in VbAvvioPensione.DatiAnagrafe,
' using the shared "ServiziPreRuolo" table of DsArcPensDip through one DataView, one BindingSource
' and the binding manager taken from it. The constructor builds the total labels, fills
' Anni/Mesi/Giorni on every row of the table and then binds the controls. Load narrows the view to
' the worker, totals it and positions on the last row or a new one. Save and delete commit the
' current row and push the table through DaServiziPreRuolo with CnPensDip opened and closed around
' each call. CalcolaTotali turns the visible periods into per-type totals and conventional months,
' which CmdInserisci copies to FrmServiziUtiliPensione.
Imports System.Drawing.Printing

Public Class FrmServiziPreruolo
    ''' <summary>
    ''' DvServiziPreRuolo feeds the grid and the detail controls through BdsServiziPreruolo;
    ''' DvMansione lists only the duties that allow entry into role.
    ''' </summary>
    Private DvServiziPreRuolo As New DataView, DvMansione As New DataView
    Private BdsServiziPreruolo As New BindingSource
    ''' <summary>
    ''' Taken from BindingContext for BdsServiziPreruolo, so Position, AddNew, EndCurrentEdit and
    ''' CancelCurrentEdit here act on the same current row the grid and the bound controls show.
    ''' </summary>
    Private BmbServiziPreRuolo As BindingManagerBase
    ''' <summary>
    ''' Set to True only on the successful path of CmdSalva_Click and read by CmdSalva_e_Nuovo_Click
    ''' to decide whether a new period follows.
    ''' </summary>
    Private SalvataggioRiuscito As Boolean
    ''' <summary>
    ''' Each array has slots 0 to 6, but CreaEtichette fills only 1 to 6, so slot 0 stays Nothing
    ''' and every loop over these labels starts at 1.
    ''' </summary>
    Private EtiAnni(6), EtiMesi(6), EtiGiorni(6) As Windows.Forms.Label
    Private StampaDatiPreRuolo As New PrintDocument, StampaTabellaPreruolo As New PrintDocument
    ''' <summary>
    ''' Date bounds of the form; DataFinale is moved back to the economic entry date in Load when
    ''' that date is after 1 January 1900.
    ''' </summary>
    Private DataIniziale As Date = DateSerial(1900, 1, 1), DataFinale As Date = DateSerial(2100, 1, 1)
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Public Sub New()
        InitializeComponent()

        ' Each setup step has its own Try so a failure in one is reported and the next still runs;
        ' the labels exist before any total is written, and the period lengths are computed before
        ' binding so the bound labels show them at once.
        Try
            CreaEtichette()
        Catch ex As Exception
            MostraErrore(ex, "Preruolo Crea Etichette", "")
        End Try
        Try
            CalcolaAnniMesiPreruolo()
        Catch ex As Exception
            MostraErrore(ex, "Legge Preruolo Calcola Anni Mesi Preruolo", "")
        End Try
        Try
            InizializzaBinding()
        Catch ex As Exception
            MostraErrore(ex, "Legge Preruolo Inizializza Binding", "")
        End Try
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Sub CalcolaAnniMesiPreruolo()
        Dim DataI As Date, DataF As Date
        Dim IAnni As Integer, IMesi As Integer, IGiorni As Integer

        ' Walks every row of the table, not only the current worker's, and stores the computed
        ' length in the row itself; a row whose dates cannot be read as Date throws out of the
        ' loop and the constructor's handler reports it, leaving later rows uncomputed.
        For Each Riga In VbAvvioPensione.DsArcPensDip.Tables("ServiziPreRuolo").Rows
            ' The three counters are reset for each row before CalcDiffDate fills them, so no
            ' value carries over from the previous period.
            IAnni = 0 : IMesi = 0 : IGiorni = 0
            DataI = Riga("DataInizio")
            DataF = Riga("DataFine")
            CalcDiffDate(DataI, DataF, IAnni, IMesi, IGiorni, True)
            Riga("Anni") = IAnni
            Riga("Mesi") = IMesi
            Riga("Giorni") = IGiorni
        Next
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------------------

    Private Sub FrmServiziPreruolo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' CodiceDipende is refreshed from the personal data each time the form loads; without a
        ' code the view is left unfiltered and nothing is totalled or positioned.
        CodiceDipende = VbAvvioPensione.DatiAnagrafe.CodiceDipende
        If CodiceDipende = "" Then Exit Sub
        ' A worker code not yet stored is saved first, so the periods entered here have a worker
        ' record to belong to.
        If Not ControllaMemorizzazioneCodice(CodiceDipende) Then SalvaDipende(CodiceDipende, "", 0)
        Try

            ' LIKE with a code holding no wildcard matches that code exactly, so only the worker's
            ' own periods stay visible.
            Dim FiltroLocale As String = "codicelavoratore like '" & CodiceDipende & "'"

            ' The filter is cleared before the new one is set, so the view is rebuilt from the
            ' whole table.
            DvServiziPreRuolo.RowFilter = Nothing
            DvServiziPreRuolo.RowFilter = FiltroLocale


        Catch ex As Exception
            MostraErrore(ex, "Legge Preruolo", "")
        End Try
        ' On an empty view CalcolaTotali sets every total label to zero, so a worker with no
        ' periods sees zero totals.
        CalcolaTotali()
        ' A worker with no periods is taken straight to a blank new period; otherwise the last one
        ' in date order becomes current.
        If BmbServiziPreRuolo.Count = 0 Then
            AggiungiNuovo()
        Else
            BmbServiziPreRuolo.Position = BmbServiziPreRuolo.Count - 1
        End If
        If VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica > DataIniziale Then DataFinale = VbAvvioPensione.DatiAnagrafe.DataImmissioneEconomica

    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Public Sub InizializzaBinding()

        Try
            ' A missing table shows a status-bar message instead of an error box; the rest of the
            ' binding still runs after either handler.
            DvServiziPreRuolo.Table = VbAvvioPensione.DsArcPensDip.Tables("ServiziPreRuolo")
            ' Sorting by worker and start date keeps each worker's periods in date order, which
            ' Load relies on when it moves to the last one.
            DvServiziPreRuolo.Sort = "Codicelavoratore , DataInizio ASC"

        Catch ex As System.NullReferenceException
            MsgBar("Servizi non di ruolo non trovati", 0)
        Catch ex As Exception
            MostraErrore(ex, "Archivi", "")
        End Try
        DvMansione.Table = VbAvvioPensione.DsArcPensDip.Tables("TabMansione")
        DvMansione.RowFilter = "ImmissioneInruolo ='S'"
        DvMansione.Sort = "NomeMansione ASC"

        BdsServiziPreruolo.DataSource = DvServiziPreRuolo
        BdnPreruolo.BindingSource = BdsServiziPreruolo
        ' BindingContext returns one manager per data source object, so asking for the
        ' BindingSource yields the manager the grid, the navigator and the bound controls all
        ' share.
        BmbServiziPreRuolo = BindingContext.Item(BdsServiziPreruolo)
        ' With AutoGenerateColumns off the grid shows only the columns defined on it in the
        ' designer.
        GrdServiziPreruolo.AutoGenerateColumns = False
        GrdServiziPreruolo.DataSource = BdsServiziPreruolo
        DbcMansione.DisplayMember = "NomeMansione"
        DbcMansione.ValueMember = "CodiceMansione"

        DbcMansione.DataSource = DvMansione
        DbcTipoPreruolo.DisplayMember = "TipoPreruolo"
        DbcTipoPreruolo.ValueMember = "CodiceTipoPreruolo"
        DbcTipoPreruolo.DataSource = VbAvvioPensione.DsArcPensDip.Tables("TipoPreruolo")
        ' The filter combo gets its own DataView over TipoPreruolo, so its selection has its own
        ' binding manager and does not move or overwrite DbcTipoPreruolo, which is bound to the
        ' edited row.
        Dim DvPre As New DataView

        DvPre.Table = VbAvvioPensione.DsArcPensDip.Tables("TipoPreruolo")
        DbcTipoFiltro.DisplayMember = "TipoPreruolo"
        DbcTipoFiltro.ValueMember = "CodiceTipoPreruolo"
        DbcTipoFiltro.DataSource = DvPre

        ' The labels and editors below all follow the current row of BdsServiziPreruolo, so
        ' changing position or adding a row updates them together.
        EtiOrarioMansione.DataBindings.Add("Text", BdsServiziPreRuolo, "Oremansione")

        EtiAnniCorrenti.DataBindings.Add("Text", BdsServiziPreRuolo, "Anni")
        EtiMesiCorrenti.DataBindings.Add("Text", BdsServiziPreRuolo, "Mesi")
        EtiGiorniCorrenti.DataBindings.Add("Text", BdsServiziPreRuolo, "Giorni")

        MtxtDataIniziale.DataBindings.Add("Text", BdsServiziPreRuolo, "DataInizio")
        MtxtDataFinale.DataBindings.Add("Text", BdsServiziPreRuolo, "DataFine")
        MOrarioSvolto.DataBindings.Add("Text", BdsServiziPreRuolo, "OrarioSvolto")
        ' The combos are bound through SelectedValue, so the row stores the codes named by
        ' ValueMember while the user sees the names.
        DbcTipoPreruolo.DataBindings.Add("SelectedValue", BdsServiziPreRuolo, "CodiceTipoPreruolo")
        DbcMansione.DataBindings.Add("SelectedValue", BdsServiziPreRuolo, "CodiceMansione")
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        ' Chiusura della maschera
        '-----------------------
        BmbServiziPreRuolo.CancelCurrentEdit()
        ' Cancelling first drops any unsaved new or edited row, so closing never writes a
        ' half-entered period.
        Me.Close()
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub EtimesiConvenzionali_Change()
        ' Copies the conventional months shown on the form into the shared personal data.
        VbAvvioPensione.DatiAnagrafe.MesiConvenzionaliBuon = EtiMesiConvenzionali.Text
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub MtxtDataIniziale_KeyUp(sender As Object, e As KeyEventArgs) Handles MtxtDataIniziale.KeyUp
        ' When the start date reaches its full ten characters, focus jumps to the end date.
        Dim TestoControllo As String = sender.text
        If TestoControllo.Length = 10 Then MtxtDataFinale.Focus()
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub AggiornaData(sender As Object, e As EventArgs) Handles MtxtDataIniziale.TextChanged, MtxtDataFinale.TextChanged
        ' Provvedo ad  aggiornare le eti etichette con il numero di 
        If sender.focused = False Then Exit Sub

        ' Works only while the user is typing in the control; changes pushed by the binding leave
        ' the labels alone.
        Dim TestoControllo As String = sender.text
        Dim IAnni As Integer = 0

        ' The current length labels are cleared first, so they stay empty while either date is
        ' incomplete or invalid.
        EtiAnniCorrenti.Text = ""
        EtiMesiCorrenti.Text = ""
        EtiGiorniCorrenti.Text = ""

        If IsDate(MtxtDataIniziale.Text) = False Or IsDate(MtxtDataFinale.Text) = False Then Exit Sub
        ' The length check is on the control that changed, so the calculation waits until that
        ' date is fully typed.
        If TestoControllo.Length < 10 Then Exit Sub
        Dim Datai As Date = CDate(MtxtDataIniziale.Text), DataF As Date = CDate(MtxtDataFinale.Text)
        ' An end date before the start date turns the control red and leaves the labels empty; a
        ' valid pair turns it green.
        If DataF < Datai Then
            MsgBar("La data finale non può essere precedente alla data iniziale", 0)
            sender.backcolor = Color.Red
            Exit Sub
        Else
            sender.backcolor = Color.Green
        End If
        Dim IAnni2, IMesi2, IGiorni2 As Integer

        IAnni2 = 0 : IMesi2 = 0 : IGiorni2 = 0
        ' The result is shown only on the labels, which are bound to Anni, Mesi and Giorni, so the
        ' row takes the new length through the binding.
        CalcDiffDate(Datai, DataF, IAnni2, IMesi2, IGiorni2, True)
        EtiAnniCorrenti.Text = IAnni2.ToString
        EtiMesiCorrenti.Text = IMesi2.ToString
        EtiGiorniCorrenti.Text = IGiorni2.ToString

    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Sub CalcolaTotali() Handles CmdCalcola.Click
        ' Calcola i totali della tabella del preruolo
        '--------------------------------------------
        If DvServiziPreRuolo.Count = 0 Then
            ' With no visible periods every total, the LE29 totals and the conventional months are
            ' set to zero and nothing else is computed.
            For Ind As Integer = 1 To 6
                EtiAnni(Ind).Text = "0" : EtiMesi(Ind).Text = "0" : EtiGiorni(Ind).Text = "0"
            Next
            EtiAnni29.Text = "0" : EtiMesi29.Text = "0" : EtiGiorni29.Text = "0"
            EtiMesiConvenzionali.Text = "0"
            Exit Sub
        End If
        ' COMP sums hours worked times days and Comp2 sums duty hours times days over types 1 to
        ' 5; their ratio gives the share of a full timetable.
        Dim COMP As Integer = 0, Comp2 As Integer = 0
        Dim SERI As Integer = 0
        ' Slot 0 holds LE29 days, slots 1 to 5 one service type each, and slot 6 the sum of slots
        ' 1 to 5.
        Dim Totano(6) As Integer
        ' ToTable takes a copy with the current filter and sort applied, so the totals cover
        ' exactly the periods shown.
        Dim TabellaLocale As DataTable = DvServiziPreRuolo.ToTable

        ' A row with a missing date, type or hour value throws on conversion; the error is shown
        ' and that row is left out of every total.
        For Each RigaCorrente As DataRow In TabellaLocale.Rows

            Try

                Dim DataInizio As Date = RigaCorrente("datainizio")
                Dim DataFine As Date = RigaCorrente("datafine")
                Dim TipoPreRuolo As String = RigaCorrente("codicetipopreruolo")
                Dim OrarioSvolto As Integer = RigaCorrente("OrarioSvolto")
                Dim OreMansione As Integer = RigaCorrente("OreMansione")
                Dim Anni As Integer = 0, Mesi As Integer = 0, Giorni As Integer = 0
                CalcDiffDate(DataInizio, DataFine, Anni, Mesi, Giorni, True)
                ' Periods are counted in 360-day years and 30-day months: 2 years, 3 months and 10
                ' days give 720 + 90 + 10 = 820 days.
                Dim GiorniTotali As Integer = (Anni * 360) + (Mesi * 30) + Giorni

                ' Each known type code is mapped to a slot; a code not listed leaves SERI as it
                ' was for the previous row, which is 0 before the first row.
                Select Case TipoPreRuolo
                    Case "EXSE"
                        SERI = 1
                    Case "SERL"
                        SERI = 5
                    Case "SERI"
                        SERI = 3
                    Case "SERR"
                        SERI = 2
                    Case "SERT"
                        SERI = 4
                    Case "LE29"
                        SERI = 0
                End Select

                Select Case SERI
                    Case 0
                        ' LE29 periods go only to slot 0 and count neither in the total nor in the
                        ' hours ratio.
                        Totano(0) += GiorniTotali
                    Case 1 To 5
                        Totano(SERI) += GiorniTotali
                        Totano(6) += GiorniTotali

                        COMP += OrarioSvolto * GiorniTotali
                        Comp2 += OreMansione * GiorniTotali
                End Select
            Catch ex As Exception
                MostraErrore(ex, "Errore nel calolo dei mesi del periodo", "")
                Continue For
            End Try

        Next
        Dim Iany As Integer, Imes As Integer, Igior As Integer
        For Ind As Integer = 1 To 6
            Iany = 0 : Imes = 0 : Igior = 0
            ' Each per-type day count is split back into years, months and days for the label row
            ' of that column.
            DividiGiorni(Totano(Ind), Iany, Imes, Igior, -1)
            EtiAnni(Ind).Text = Iany.ToString
            EtiMesi(Ind).Text = Imes.ToString
            EtiGiorni(Ind).Text = Igior.ToString
        Next
        Iany = 0 : Imes = 0 : Igior = 0
        DividiGiorni(Totano(0), Iany, Imes, Igior, -1)
        EtiAnni29.Text = Iany.ToString
        EtiMesi29.Text = Imes.ToString
        EtiGiorni29.Text = Igior.ToString

        Dim Nume As Single = 0
        Try
            ' Integer division with / gives a floating result, so a zero Comp2 does not raise
            ' here; the next line then sets the factor to 1, and the catch gives 1 as well.
            Nume = (1 - COMP / Comp2)
            If Comp2 = 0 Then Nume = 1
        Catch ex As Exception
            Nume = 1
        End Try

        ' The total days of types 1 to 5 are reduced by the factor; with 820 days, 18 hours worked
        ' on a 36-hour duty, the factor is 1 - 0.5 = 0.5 and MbuonT is 410.
        Dim MbuonT As Integer = Totano(6) * Nume
        ' Days become whole months with a remainder; 410 gives 13 months and 20 days.
        Dim Mbuon As Integer = MbuonT \ 30
        Dim MbuonR As Integer = MbuonT Mod 30

        ' A remainder over 15 days adds one month, so 410 days give 14 conventional months while
        ' exactly 15 days do not round up.
        If MbuonR > 15 Then Mbuon = Mbuon + 1
        EtiMesiConvenzionali.Text = Mbuon.ToString
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub CmdElimina_Click(sender As Object, e As EventArgs) Handles CmdElimina.Click
        '   Elimina la riga corrente del Preruolo
        '--------------------------------------
        CmdElimina.Enabled = False
        ' Style 4 asks Yes/No, and answer 7 is No, which leaves the row in place.
        Dim MSG As String = "Elimino il record corrente. Continuo?", Stile As Integer = 4
        Dim Titolo As String = "Attenzione", Risposta As Integer
        Risposta = MsgBox(MSG, Stile, Titolo)
        If Risposta = 7 Then Exit Sub
        Try
            Dim Pos As Integer = BmbServiziPreRuolo.Position
            ' Removing through the binding manager deletes the current row of the view, so the
            ' following Update sends that delete to the database.
            BmbServiziPreRuolo.RemoveAt(Pos)

            VbAvvioPensione.CnPensDip.Open()
            VbAvvioPensione.DaServiziPreRuolo.Update(VbAvvioPensione.DsArcPensDip, "ServiziPreRuolo")
            ' AcceptChanges runs only after a successful Update, so a failed write leaves the row
            ' marked deleted in the table; the connection is closed in Finally either way.
            DvServiziPreRuolo.Table.AcceptChanges()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            VbAvvioPensione.CnPensDip.Close()
        End Try

        ' Totals are recomputed from the view after the delete, whether or not it was written.
        CalcolaTotali()
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub DbcMansione_TextChanged_Click(sender As Object, e As EventArgs) Handles DbcMansione.TextChanged, DbcMansione.Click
        '   visualizza l'orario della mansione scelta
        '------------------------------------------
        If sender.focused = False Then Exit Sub

        Try
            ' The duty's weekly hours are read from the selected DataRowView of DvMansione and
            ' shown beside the combo.
            EtiOrarioMansione.Text = DbcMansione.SelectedItem("OreMansione").ToString
        Catch ex As Exception
            MostraErrore(ex, " Orario Mansione", "")

        End Try


    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub CmdSalva_Click(sender As Object, e As EventArgs) Handles CmdSalva.Click
        '   Salva il periodo del preruolo nell'archivio  "ServiziPreRuolo" 
        '---------------------------------------------------------------
        If CodiceDipende = "" Then
            MsgBox("Impossibile memorizzare fornire il codice del dipendente", MsgBoxStyle.Critical, "Attenzione")
        ElseIf IsDate(MtxtDataIniziale.Text) = False Then
            MsgBox("Impossibile memorizzare la data iniziale non è esatta", MsgBoxStyle.Critical, "Attenzione")
            MtxtDataIniziale.Focus()
        ElseIf IsDate(MtxtDataFinale.Text) = False Then
            MsgBox("Impossibile memorizzare La data iniziale non è esatta", MsgBoxStyle.Critical, "Attenzione")
            MtxtDataFinale.Focus()
        ElseIf IsNothing(DbcMansione.SelectedValue) OrElse DbcMansione.SelectedValue.ToString = "" Then
            MsgBox("Impossibile non è stato indicato il tipo di mansione", MsgBoxStyle.Critical, "Attenzione")
            DbcMansione.Focus()
        ElseIf Val(MOrarioSvolto.Text) <= 0 Then
            MsgBox("Impossibile non è stato indicato l'orario svolto", MsgBoxStyle.Critical, "Attenzione")
            MOrarioSvolto.Focus()
        ElseIf CDate(MtxtDataFinale.Text) < CDate(MtxtDataIniziale.Text) Then
            MsgBox("Impossibile memorizzare La data iniziale è successiva a quella finale", MsgBoxStyle.Critical, "Attenzione")
        ElseIf CodiceDipende = "" Then
            MsgBox("Impossibile memorizzare; manca il codice lavoratore", MsgBoxStyle.Critical, "Attenzione")
        Else
            Try

                ' The current row is tied to the worker code held in VbAvvioPensione before it is
                ' committed, so a new row always belongs to the worker being edited.
                If BmbServiziPreRuolo.Current.item("CodiceLavoratore").ToString <> VbAvvioPensione.CodiceDipende Then BmbServiziPreRuolo.Current.Item("CodiceLavoratore") = VbAvvioPensione.CodiceDipende
                ' An empty role code is stored as "N".
                If BmbServiziPreRuolo.Current.item("CodiceTipoRuolo").ToString = "" Then BmbServiziPreRuolo.Current.Item("CodiceTipoRuolo") = "N"
                ' Under Mono the type, role and hours set after AddNew never reach the row: the ones shown are written here.
                If IsDBNull(BmbServiziPreRuolo.Current.item("CodiceTipoPreruolo")) Then BmbServiziPreRuolo.Current.Item("CodiceTipoPreruolo") = DbcTipoPreruolo.SelectedValue
                If IsDBNull(BmbServiziPreRuolo.Current.item("CodiceMansione")) Then BmbServiziPreRuolo.Current.Item("CodiceMansione") = DbcMansione.SelectedValue
                If IsDBNull(BmbServiziPreRuolo.Current.item("OrarioSvolto")) Then BmbServiziPreRuolo.Current.Item("OrarioSvolto") = CInt(MOrarioSvolto.Text)

            Catch ex As Exception
                MostraErrore(ex, "Salva dato", "")
                Exit Sub
            End Try
            Try
                ' EndCurrentEdit moves the edited values into the DataTable before Update reads
                ' its changed rows; without it a new row would not be written.
                BmbServiziPreRuolo.EndCurrentEdit()
                VbAvvioPensione.CnPensDip.Open()
                VbAvvioPensione.DaServiziPreRuolo.Update(VbAvvioPensione.DsArcPensDip, "ServiziPreRuolo")
                ' AcceptChanges marks the written rows unchanged so the next Update does not send
                ' them again.
                DvServiziPreRuolo.Table.AcceptChanges()
                GrdServiziPreruolo.Refresh()
                SalvataggioRiuscito = True
                ' Re-enables the new-period button disabled by AggiungiNuovo once the period is
                ' stored.
                CmdNuovo.Enabled = True
            Catch ex As Exception
                ' On a failed write the pending edit is dropped, which also discards a new row
                ' that was being added.
                BmbServiziPreRuolo.CancelCurrentEdit()
                MostraErrore(ex, "Salva preruolo", "")
            Finally
                VbAvvioPensione.CnPensDip.Close()
            End Try
            ' Totals are recomputed after every save attempt that passed validation.
            CalcolaTotali()

        End If
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub CmdInserisci_Click(sender As Object, e As EventArgs) Handles CmdInserisci.Click
        '  passa i vari le informazioni del preruolo ai torvari del rioepilogo dell'avvio pensione
        '---------------------------------------------------------------------------------------
        Dim I As Integer

        ' Total columns 2 to 5 go to slots 3 to 6 of the target form; each slot is cleared first
        ' and refilled only with a non-zero value, so zero totals show as empty fields.
        For I = 2 To 5
            FrmServiziUtiliPensione.TxtMesi(I + 1).Text = ""
            FrmServiziUtiliPensione.TxtAnni(I + 1).Text = ""
            FrmServiziUtiliPensione.TxtGiorni(I + 1).Text = ""
            If Val(EtiMesi(I).Text) <> 0 Then FrmServiziUtiliPensione.TxtMesi(I + 1).Text = Trim(EtiMesi(I).Text)
            If Val(EtiAnni(I).Text) <> 0 Then FrmServiziUtiliPensione.TxtAnni(I + 1).Text = EtiAnni(I).Text
            If Val(EtiGiorni(I).Text) <> 0 Then FrmServiziUtiliPensione.TxtGiorni(I + 1).Text = EtiGiorni(I).Text
        Next
        ' The conventional months are passed on as shown, without recomputing them.
        FrmServiziUtiliPensione.MesiConvenzionaliBuon.Text = EtiMesiConvenzionali.Text
        MtxtDataIniziale.Focus()
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub Tasto_Down(sender As Object, e As KeyEventArgs) Handles MOrarioSvolto.KeyDown, MtxtDataIniziale.KeyDown, MtxtDataFinale.KeyDown, DbcTipoPreruolo.KeyDown, DbcMansione.KeyDown
        '   controla il passaggio da campo a campo
        '---------------------------------------

        Dim origine As String = sender.name, tasto As Integer = e.KeyValue

        ' Only Enter is handled; SuppressKeyPress keeps it from reaching the control, such as a
        ' combo that would act on it.
        If tasto <> Keys.Enter Then Exit Sub
        If Not e.Control Then
            e.SuppressKeyPress = True
            ' Enter alone moves forward; a sender named DbcTipoServizi goes straight to
            ' DbcMansione, every other one to the next control in tab order.
            If origine = "DbcTipoServizi" Then
                DbcMansione.Focus()
            Else
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End If

        Else
            e.SuppressKeyPress = True
            ' Ctrl+Enter moves back one control, except on DbcMansione, where it does nothing.
            If origine = "DbcMansione" Then

            Else
                Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
            End If

        End If
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub Controllo_Lascia(sender As Object, e As EventArgs) Handles MtxtDataIniziale.Leave, DbcTipoPreruolo.Leave, DbcMansione.Leave, MtxtDataFinale.Leave, MOrarioSvolto.Leave
        ' Controlla che sia uscito dal controllo attuale
        '-----------------------------------------------
        sender.backcolor = Color.Blue


    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub Controllo_Enter(sender As Object, e As EventArgs) Handles MtxtDataIniziale.Enter, DbcTipoPreruolo.Enter, DbcMansione.Enter, MtxtDataFinale.Enter, MOrarioSvolto.Enter
        ' accende il controllo in cui entra in verde
        '---------------------------------------------
        sender.backcolor = Color.Green
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub CreaEtichette()
        ' Crea le 18 etichette da utilizzare
        ' ----------------------------------
        Dim w As Integer = 64
        ' Each label is 64 by 22; l and t are the left and top of the first one inside PanelEti.
        Dim h As Integer = 22
        Dim l As Integer = 58
        Dim t As Integer = 31

        Dim GIUSTOL As Integer = 40
        Dim GIUSTOT As Integer = 40
        Dim deltal As Integer = 67
        Dim DESTRA As Integer

        Dim tipot As String
        ' K picks the row (years, months, days); each row lies 22 pixels below the previous one,
        ' at tops 31, 53 and 75.
        For K As Integer = 1 To 3
            If K = 1 Then
                tipot = "EtiAnni"
            ElseIf K = 2 Then
                tipot = "EtiMesi"
            Else
                tipot = "EtiGiorni"
            End If

            ' j picks the column; columns 1 to 5 step 67 pixels, while the sixth uses 70, placing
            ' it at 58 + 70 × 5 = 408 instead of 393.
            For j As Integer = 1 To 6
                If j < 6 Then
                    deltal = 67
                Else
                    deltal = 70
                End If
                Dim newEtichetta As New System.Windows.Forms.Label()
                ' Names such as EtiMesi3 give each created label a distinct name matching its
                ' array slot.
                newEtichetta.Name = tipot & j.ToString
                newEtichetta.Font = New Font("Microsoft Sans Serif", 9, FontStyle.Regular)

                newEtichetta.Width = w
                newEtichetta.Height = h
                newEtichetta.Location = New System.Drawing.Point(l + deltal * (j - 1), t)
                newEtichetta.Text = j.ToString
                newEtichetta.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
                newEtichetta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
                ' The label is added to the form and then reparented to PanelEti, so its location
                ' is measured inside that panel.
                Me.Controls.Add(newEtichetta)
                If K = 1 Then
                    EtiAnni(j) = newEtichetta
                    EtiAnni(j).Parent = PanelEti
                ElseIf K = 2 Then
                    EtiMesi(j) = newEtichetta
                    EtiMesi(j).Parent = PanelEti
                Else
                    EtiGiorni(j) = newEtichetta
                    EtiGiorni(j).Parent = PanelEti
                End If
            Next
            t += h
        Next K

        Me.Refresh()


    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub AggiungiNuovo() Handles CmdNuovo.Click
        ' predispone un nuovo periodo di preruolo da inserire
        '----------------------------------------------------
        Dim ValMansione As String = VbAvvioPensione.DatiAnagrafe.CodiceMansione(True)
        If Not IsNothing(DbcMansione.SelectedValue) Then ValMansione = DbcMansione.SelectedValue.ToString
        Dim TipoRuolo As String = "EXSE" ' primo codice trovato che esisteva

        If Not IsNothing(DbcTipoPreruolo.SelectedValue) Then TipoRuolo = DbcTipoPreruolo.SelectedValue.ToString
        Try
            ' Cancelling first drops any unsaved new row, so repeated clicks never stack blank
            ' rows.
            BmbServiziPreRuolo.CancelCurrentEdit()
            BmbServiziPreRuolo.AddNew()

            ' Delete and New stay disabled until the period is saved or cancelled.
            CmdElimina.Enabled = False
            CmdNuovo.Enabled = False

            DbcTipoPreruolo.SelectedValue = TipoRuolo
            ' The list's CodiceMansione column is Short: the value is given in that type to match.
            DbcMansione.SelectedValue = CShort(ValMansione)


            ' The duty hours fill both the label and the hours field, so a new period starts at
            ' full duty hours; CShort above throws on a non-numeric code and the handler below
            ' reports it.
            EtiOrarioMansione.Text = DbcMansione.SelectedItem("OreMansione").ToString
            MOrarioSvolto.Text = DbcMansione.SelectedItem("OreMansione").ToString
            MtxtDataIniziale.Focus()

        Catch ex As Exception
            MostraErrore(ex, "Nuovo periodo", "")
        End Try

        If EtiTipo.Text > "" Then

        End If

    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub BindingManagerBase_PositionChanged(sender As Object, e As System.EventArgs)


    End Sub

    Private Sub BindingManagerBase_CurrentChanged(sender As Object, e As EventArgs)

    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub GrdServiziPreruolo_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles GrdServiziPreruolo.DataError
        ' Every grid data error is shown first; a commit error also drops the pending edit.
        MessageBox.Show("Error happened " & e.Context.ToString())

        If (e.Context = DataGridViewDataErrorContexts.Commit) Then
            MsgBar("Errore " & e.Context.ToString, 0)
            BmbServiziPreRuolo.CancelCurrentEdit()

        End If
        If (e.Context = DataGridViewDataErrorContexts.CurrentCellChange) Then
            MessageBox.Show("Cell change")
        End If
        If (e.Context = DataGridViewDataErrorContexts.Parsing) Then
            MessageBox.Show("parsing error")
        End If
        If (e.Context = DataGridViewDataErrorContexts.LeaveControl) Then
            MessageBox.Show("leave control error")
        End If

        ' A constraint violation marks the row and cell and is not rethrown; other errors keep the
        ' grid's default handling.
        If ((TypeOf (e.Exception) Is ConstraintException)) Then
            Dim view As DataGridView = CType(sender, DataGridView)
            view.Rows(e.RowIndex).ErrorText = "an error"
            view.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "an error"

            e.ThrowException = False
        End If
    End Sub

    Private Sub GrdServiziPreruolo_RowHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles GrdServiziPreruolo.RowHeaderMouseClick


        ' Delete is enabled only by clicking a row header, so a row must be chosen before it can
        ' be removed.
        If sender.focus Then CmdElimina.Enabled = True


    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub CmdAnnulla_Click(sender As Object, e As EventArgs) Handles CmdAnnulla.Click
        '   annula il inserimento del preruolo
        '-----------------------------------
        BmbServiziPreRuolo.CancelCurrentEdit()
        CmdNuovo.Enabled = True
        CmdSalva.Enabled = True
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub OpzFiltroPreruoloTutti_CheckedChanged(sender As Object, e As EventArgs) Handles OpzFiltroPreruoloTutti.CheckedChanged, OpzFiltroPreruoloSingolo.CheckedChanged, DbcTipoFiltro.TextChanged
        '   GESTIONE DEI FILTRI DA UTILIZZARE NELLA STAMPA
        ' Selezione di tutti i tipi di preruolo dei servizi preruolo 
        '-----------------------------------------------------------
        If sender.focused = False Then Exit Sub
        ' The pending edit is dropped before the filter changes, since the edited row may leave
        ' the view.
        BmbServiziPreRuolo.CancelCurrentEdit()

        Dim CodiceDipende As String = VbAvvioPensione.DatiAnagrafe.CodiceDipende

        Dim TipoFiltro As String
        Dim FiltroLocale As String = ""
        DvServiziPreRuolo.RowFilter = Nothing

        If OpzFiltroPreruoloTutti.Checked Then
            ' "All" keeps every period of the worker; otherwise only the type chosen in
            ' DbcTipoFiltro is shown as well.
            FiltroLocale = "codicelavoratore like '" & CodiceDipende & "'"
        Else
            TipoFiltro = DbcTipoFiltro.SelectedValue
            FiltroLocale = "codicelavoratore like '" & CodiceDipende & "' and Codicetipopreruolo like '" & TipoFiltro & "'"
        End If

        ' Under Mono a new filter leaves the position where it was, past the end of a shorter list,
        ' and the new period then fails on it: the first row is taken before filtering.
        BmbServiziPreRuolo.Position = 0
        DvServiziPreRuolo.RowFilter = FiltroLocale

        ' Every filter change ends on a blank new period prefilled from the current combos.
        AggiungiNuovo()
    End Sub

    Private Sub CmdStampa_Click(sender As Object, e As EventArgs) Handles CmdStampa.Click
        '   prepara la stampa del preruolo per il lavoratore
        '-------------------------------------------------
        If sender.focused = False Then Exit Sub


        Try
            ' Printing needs at least one visible period.
            If DvServiziPreRuolo.Count = 0 Then
                MsgBox("Nessun dato in memoria Impossibile Stampare", MsgBoxStyle.Critical, "Attenzione")
                Exit Sub
            End If
            Dim IPreR As New ClsStampaPreruolo

            ' The print object gets the grid and a copy of the filtered, sorted rows, so later
            ' edits on the form do not change what it holds.
            IPreR.GrigliaDati = GrdServiziPreruolo
            IPreR.TabellaDati = DvServiziPreRuolo.ToTable
            IPreR.Nometabella = "CarrieraPreruolo"

        Catch ex As Exception
            MostraErrore(ex, "Stampa Preruolo", "")
            Exit Sub
        End Try

    End Sub

    Private Sub StampaTabellaPreruolo_StampaPagina(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Static values survive between PrintPage calls: the page count and the first record of
        ' the next page, both reset after the last page.
        Static PagineStampate As Integer, PrimoRecord As Integer = 1

        Dim CarattereInUso As New Font("Arial", 9, FontStyle.Regular)
        Dim AltCar As Integer = CarattereInUso.Height
        Dim PosizioneAttuale As Integer = 0
        ' Index of the last visible period, used below to decide whether another page follows.
        Dim UltimoRecord As Integer = DvServiziPreRuolo.Count - 1

        Dim FontElenco As Font = GrdServiziPreruolo.DefaultCellStyle.Font
        e.PageSettings.PrinterSettings = StampaTabellaPreruolo.PrinterSettings

        ' stampa la intestazione --------------------------------------------------------------------------
        Dim TestataStampa(35) As VbStampaFunzioni.TipoDatiStampa, NotaBene(7) As VbStampaFunzioni.TipoDatiStampa
        ' At most 54 records go on one page, and Tabelladati is sized to that.
        Dim MaxRec As Integer = 54 '  numero massimo righe da stampare
        Dim FoglioCorrente As Integer = PrimoRecord

        Dim NomeColonne() As String = {"Mansione", "Data Inizio", "Data Finale", "Ore Fatte", "Ore Mansione", "Tipo Preruolo", "Anni", "Mesi", "Giorni"}
        Dim CampiTabella() As String = {"NomeMansione", "DataInizio", "DataFine", "OrarioSvolto", "Oremansione", "Tipopreruolo", "Anni", "Mesi", "Giorni"}
        ' Alignment codes: C centres, N aligns left, any other code aligns right.
        Dim Allineamento() As String = {"N", "C", "C", "C", "C", "N", "F", "F", "F"}

        ' Column widths are given in the print unit used by TrasformainCentPollici, one per
        ' printed column in the order of NomeColonne.
        Dim ColonneStampa(8) As Integer
        ColonneStampa(0) = TrasformainCentPollici(50) ' Mansione
        ColonneStampa(1) = TrasformainCentPollici(20) ' Data Inizio
        ColonneStampa(2) = TrasformainCentPollici(20) ' Data Finale
        ColonneStampa(3) = TrasformainCentPollici(13) ' Ore Fatte
        ColonneStampa(4) = TrasformainCentPollici(13) ' Ore Mansione
        ColonneStampa(5) = TrasformainCentPollici(45) ' tipo Preruolo
        ColonneStampa(6) = TrasformainCentPollici(9)
        ColonneStampa(7) = TrasformainCentPollici(9)
        ColonneStampa(8) = TrasformainCentPollici(9)

        Dim LarghezzaColonne() As Integer = ColonneStampa
        Dim FormattoDate() As String = {"", "dddd, MMM d yyyy", "dddd, MMM d yyyy", "g", "g", "", "g", "g", "g"}

        Dim NumColonne As Integer = NomeColonne.Count

        Dim Tabelladati(MaxRec, NumColonne) As VbStampaFunzioni.TipoDatiStampa
        ' Row 0 of Tabelladati holds the column headings and their layout; StampaCorpoDatiTabelle
        ' receives it with the data table and the starting record.
        For I As Integer = 0 To NumColonne - 1
            With Tabelladati(0, I)
                .Nome = CampiTabella(I)
                .Testo = NomeColonne(I)
                .Larghezza = LarghezzaColonne(I)
                .LarghezzaF = LarghezzaColonne(I)
                .Altezza = TrasformainCentPollici(10)
                If Allineamento(I) = "C" Then
                    .AllineamentoF = StringAlignment.Center
                ElseIf Allineamento(I) = "N" Then
                    .AllineamentoF = StringAlignment.Near
                Else
                    .AllineamentoF = StringAlignment.Far
                End If
                .FormatoStampa = FormattoDate(I)

            End With
        Next
        PagineStampate += 1

        Dim NotaBeneFinale(2) As VbStampaFunzioni.TipoDatiStampa

        ' Two separator lines are placed at fixed offsets below the top of the print area.
        VbStampaFunzioni.StampaLinea(NotaBeneFinale(0), FoglioStampa.PosiYIn + 190)
        VbStampaFunzioni.StampaLinea(NotaBeneFinale(1), FoglioStampa.PosiYIn + 1040)

        Try
            ' The report header is printed only on the first page.
            If PagineStampate = 1 Then
                VbStampaFunzioni.StampaInizioReport(TestataStampa, "Dati preruolo", "", e)

            Else

            End If
            StampaCorpoDatiTabelle(Tabelladati, DvServiziPreRuolo.ToTable, FoglioCorrente, MaxRec, e)
            VbStampaFunzioni.StampaNotaBene(NotaBene, e)
            StampaTestoCor(NotaBeneFinale(0), e)
            StampaTestoCor(NotaBeneFinale(1), e)
        Catch ex As Exception
            MostraErrore(ex, "Errore nella stampa", "")
            Exit Sub
        End Try

        ' The next page starts one past FoglioCorrente as it stands after the body is printed.
        PrimoRecord = FoglioCorrente + 1


        ' Header entries 1 to 35 are drawn only when they have a name; slot 0 is never drawn.
        For I As Integer = 1 To 35
            Dim Ts As VbStampaFunzioni.TipoDatiStampa = TestataStampa(I)
            If Ts.Nome > "" Then StampaTestoCor(Ts, e)
        Next

        Dim ALTe As Single = FoglioStampa.PosiYFin + TrasformainCentPollici(4)
        Dim Marginel As Integer = FoglioStampa.PosiXIn + TrasformainCentPollici(180)
        e.Graphics.DrawString("Pagina n." & PagineStampate, FontElenco, Brushes.Black, Marginel, 15)
        ' More pages follow while PrimoRecord is below UltimoRecord - 1; with 100 periods
        ' UltimoRecord is 99, so printing stops once PrimoRecord reaches 98, and both statics are
        ' reset for the next run.
        If PrimoRecord < UltimoRecord - 1 Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            PrimoRecord = 0
            PagineStampate = 0
        End If

    End Sub

    Private Sub StampaDatiPreRuolo_StampaPagina(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim ilsx As Integer = FoglioStampa.MargineSinistro
        Dim ilsx2 As Integer = FoglioStampa.MargineSinistro + FoglioStampa.BaseAreaStampa
        Dim Ialt As Integer = FoglioStampa.MargineSuperiore, IBas As Integer = FoglioStampa.MargineInferiore


        ' The page settings are copied from the shared sample document before anything is placed.
        StampaDatiPreRuolo.DefaultPageSettings = VbStampaFunzioni.DocumentoCampione.DefaultPageSettings

        ' stampa la intestazione --------------------------------------------------------------------------
        Dim TestataStampa(35) As VbStampaFunzioni.TipoDatiStampa


        ' The cell table is one larger than the grid's column count and 21 rows larger than the
        ' period count, and the loops below start at index 1.
        Dim NumCampi As Integer = GrdServiziPreruolo.Columns.Count + 1
        Dim NumRecord As Integer = DvServiziPreRuolo.Count + 1 + 20

        Dim Tabelladati(NumCampi, NumRecord) As VbStampaFunzioni.TipoDatiStampa

        Dim NotaBene(7) As VbStampaFunzioni.TipoDatiStampa

        ' This report is a single page and always starts from the first record.
        Dim PrimoRecord As Integer = 0

        VbStampaFunzioni.StampaInizioReport(TestataStampa, "Dati preruolo", "", e)
        StampaCorpoDatiPreRuolo(Tabelladati, DvServiziPreRuolo.ToTable, PrimoRecord, e)

        VbStampaFunzioni.StampaNotaBene(NotaBene, e)


        For I As Integer = 1 To 35
            Dim Ts As VbStampaFunzioni.TipoDatiStampa = TestataStampa(I)
            If Ts.Nome > "" Then StampaTestoCor(Ts, e)
        Next
        ' Every cell that StampaCorpoDatiPreRuolo filled with a name is drawn; empty cells are
        ' skipped.
        For RigaCorr As Integer = 1 To NumRecord
            For ColCorr As Integer = 1 To NumCampi
                Dim Z As VbStampaFunzioni.TipoDatiStampa = Tabelladati(ColCorr, RigaCorr)


                If Z.Nome > "" Then StampaTestoCor(Z, e)

            Next
        Next
        ' Note entries 1 to 6 are drawn when named; slots 0 and 7 are not.
        For I As Integer = 1 To 6
            Dim Ts As VbStampaFunzioni.TipoDatiStampa = NotaBene(I)
            If Ts.Nome > "" Then StampaTestoCor(Ts, e)
        Next

    End Sub

    Private Sub CmdSalva_e_Nuovo_Click(sender As Object, e As EventArgs) Handles CmdSalva_e_Nuovo.Click
        ' AggiungiNuovo is called once the save handler returns, only if the save succeeded.
        SalvataggioRiuscito = False
        CmdSalva_Click(sender, e)
        If SalvataggioRiuscito Then AggiungiNuovo()
    End Sub
End Class
