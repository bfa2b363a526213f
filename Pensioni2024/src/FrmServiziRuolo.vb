' Edits the salaried service periods of the worker loaded in VbAvvioPensione.DatiAnagrafe, working
' on the shared ServiziRuolo table of DsArcPensDip. The text boxes and combos edit the current row
' through BmbServiziRuolo, while the grid and the external navigator show the same DataView, and
' two position handlers keep the navigator and the currency manager on the same row. On each row
' change AggiornaTabellaPosizioni refilters the salary position list by date and by the role's pay
' level, and the salary amounts are looked up for display. Save, delete and clear-all each end the
' edit, open CnPensDip, send the table through DaServiziRuolo.Update, accept the changes and close
' the connection. InizializzaBinding runs from the constructor, before Load filters the view to
' the worker.
Imports System.Drawing.Printing

Public Class FrmServiziRuolo
    ''' <summary>
    ''' View over the ServiziRuolo table. Load narrows it to the current worker sorted by start
    ''' date, and the bound boxes, the grid, the navigator and the print page all read from it.
    ''' </summary>
    Friend DvServiziRuolo As New DataView              'oggetto DataView ServiziRuolo
    ''' <summary>
    ''' Feeds CmbAnnoClasseStipendio. Only AggiornaTabellaPosizioni changes its RowFilter, choosing
    ''' the rows by date and by the pay level of the role.
    ''' </summary>
    Dim DvPosizioniRetributive As New DataView    'oggetto DataView su PosizioniRetributive
    Dim DvMansione As New DataView               'classes filtrata su Cod.1 o Cod.4

    ''' <summary>
    ''' Currency manager taken from the form's BindingContext for DvServiziRuolo. It holds the row
    ''' the bound boxes edit, and AddNew, EndCurrentEdit, CancelCurrentEdit and Position all go
    ''' through it.
    ''' </summary>
    Dim BmbServiziRuolo As BindingManagerBase     'oggetto bindingmanagerbase per data entry
    ''' <summary>
    ''' Separate binding source for the navigator BdvServiziRuolo. It keeps its own position, which
    ''' the two position handlers keep in step with BmbServiziRuolo.
    ''' </summary>
    Dim ServiziRuoloBindingSource As New BindingSource
    Dim StampaDatiRuolo As New PrintDocument
    ''' <summary>
    ''' Last filter applied to DvPosizioniRetributive, written by AggiornaTabellaPosizioni.
    ''' </summary>
    Dim FiltroPosizioni As String = ""
    ''' <summary>
    ''' Role code, role hours, worker code and role name of the loaded person. Load sets them once,
    ''' and they become the defaults of new rows.
    ''' </summary>
    Private _CodiceMansioneAnagrafe As Integer = 0
    Private _OrarioMansioneAnagrafe As Integer = 0
    Private _CodiceDipende As String = ""
    Private _NomeMansioneAnagrafe As String = ""

    Public Sub New()

        InitializeComponent()
        ' Bindings must exist before Load runs, because Load moves BmbServiziRuolo and relies on
        ' its handlers.
        InizializzaBinding()


    End Sub
    Private Sub InizializzaBinding()

        ' New rows cannot come from the navigator (AllowNew is off as well), so they come only
        ' from AggiungiNuovo, which prefills them.
        BdvServiziRuolo.AddNewItem.Enabled = False
        ' impostaz. tabella dataview e binding esterno
        DvServiziRuolo.Table = VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo")

        DvPosizioniRetributive.Table = VbAvvioPensione.DsStipendi.Tables("PosizioniRetributive")
        DvMansione.Table = VbAvvioPensione.DsArcPensDip.Tables("TabMansione")
        DvMansione.RowFilter = "TipoContratto ='1' or TipoContratto ='4'"
        DvMansione.Sort = "NomeMansione ASC"
        ' adesso inizializz. navigatore esterno
        ServiziRuoloBindingSource.DataSource = DvServiziRuolo
        ServiziRuoloBindingSource.AllowNew = False
        BdvServiziRuolo.BindingSource = ServiziRuoloBindingSource
        ' Only the designer columns are shown. The grid reads the same DataView through the form's
        ' BindingContext, so picking a grid row moves the manager that drives the boxes.
        GrdServizi.AutoGenerateColumns = False
        BmbServiziRuolo = Me.BindingContext(DvServiziRuolo)
        GrdServizi.DataSource = DvServiziRuolo

        '-----------------------------------------------------------
        '   Mansioni con applicazione classi stipendio
        '------------------------------------------------------------
        DbcMansione.DisplayMember = "NomeMansione"
        DbcMansione.ValueMember = "CodiceMansione"
        ' The list is given after its display and value members and before the SelectedValue
        ' binding, so the items exist when the bound CodiceMansione is pushed into the combo.
        DbcMansione.DataSource = DvMansione

        DbcMansione.DataBindings.Add("SelectedValue", DvServiziRuolo, "CodiceMansione")

        ' -- Gestione della tabella filtrata di  riferimento delle posizioni retributive

        CmbAnnoClasseStipendio.DisplayMember = "Posizione"
        ' Display and value are the same Posizione column. The row's AnnoClasseStipendio shows as
        ' selected only if that position survives the current filter.
        CmbAnnoClasseStipendio.ValueMember = "Posizione"
        CmbAnnoClasseStipendio.DataSource = DvPosizioniRetributive
        CmbAnnoClasseStipendio.DataBindings.Add("SelectedValue", DvServiziRuolo, "AnnoClasseStipendio")

        ' These labels only display fields of the current row and are never edited here.
        EtiNomeClasse.DataBindings.Add("Text", DvServiziRuolo, "NomeClasseStipendio")
        EtiCodiceMotivazione.DataBindings.Add("Text", DvServiziRuolo, "CodiceMotivazione")
        EtiCodiceDipende.DataBindings.Add("Text", DvServiziRuolo, "CodiceLavoratore")
        ' Aggiungo informazione su orario mansione
        EtiOreMansione.DataBindings.Add("Text", DvServiziRuolo, "Oremansione")

        MtxtDataIniziale.DataBindings.Add("Text", DvServiziRuolo, "DataInizio")
        TxtOre.DataBindings.Add("Text", DvServiziRuolo, "OrarioSvolto")
        TxtScattoStipendio.DataBindings.Add("Text", DvServiziRuolo, "PosizioneStipendio")
        TxtAdPersonam.DataBindings.Add("Text", DvServiziRuolo, "ImportoAdPersonam")
        TxtOreAggiuntive.DataBindings.Add("Text", DvServiziRuolo, "oreaggiuntive")

        ' Both position handlers are attached after all bindings, so setting up the bindings does
        ' not run them.
        AddHandler BmbServiziRuolo.PositionChanged, AddressOf Bmb_PositionChanged
        AddHandler ServiziRuoloBindingSource.PositionChanged, AddressOf Navigatore_PositionChanged
    End Sub

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        ' The pending edit is cancelled, not saved, so anything not saved with CmdSalva is lost on
        ' close.
        VBLeggeArchivi.ControllaValoriCambiatiTabella()
        BmbServiziRuolo.CancelCurrentEdit()
        Me.Close()
    End Sub

    Private Sub FrmServiziRuolo_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Every close recomputes the career through VbCarriera and clears the status bar text.
        VbCarriera.AggiornaCarriera()
        Dim stringa As String = ""
        VBGenerali.MsgBar(stringa, 1)
    End Sub

    Private Sub FrmServiziRuolo_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Puts the cursor in the start date unless the user is already working in the grid.
        If GrdServizi.Focused = False Then
            MtxtDataIniziale.Focus()

        End If

    End Sub

    Private Sub FrmServiziRuolo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' DatiAnagrafe.CodiceMansione gives the role code. Codes 14, 30, 31 and 32 (another administration)
        ' are paid from emolumenti only: the allowances button is enabled and this form closes without
        ' loading the periods (under Mono, loading them anyway left the form open at its next opening).
        Select Case VbAvvioPensione.DatiAnagrafe.CodiceMansione(True)
            Case 14, 30, 31, 32
                MsgBox("Per questa mansione si devono fornire solo emolumenti", MsgBoxStyle.Exclamation, "Attenzione")
                MdiFrmBase.CmdUtiliStipendi.Enabled = False
                MdiFrmBase.CmdEmolumenti.Enabled = True
                Me.Close()
                Exit Sub
        End Select

        ' The same role code checked above. It is the default role of new rows and of the role
        ' combo.
        _CodiceMansioneAnagrafe = VbAvvioPensione.DatiAnagrafe.CodiceMansione(True)
        _CodiceDipende = VbAvvioPensione.DatiAnagrafe.CodiceDipende

        VBGenerali.TrovaDatiMansione(_CodiceMansioneAnagrafe, _NomeMansioneAnagrafe, _OrarioMansioneAnagrafe)

        'Se e' la prima struttura di elaborazione, devo memorizzare la data di partenza
        If VBLeggeArchivi.ControllaMemorizzazioneCodice(_CodiceDipende) = False Then
            ' Runs only when the worker's code is not yet stored, and saves it with empty text and
            ' 0.
            VBLeggeArchivi.SalvaDipende(VbAvvioPensione.CodiceDipende, "", 0)
        End If
        Try
            ' The filter is cleared before the new one is set. A LIKE pattern with no wildcard
            ' matches the code exactly, and sorting by date puts the latest period last, which the
            ' positioning below relies on.
            DvServiziRuolo.RowFilter = Nothing
            DvServiziRuolo.RowFilter = "codicelavoratore like '" & _CodiceDipende & "'"
            DvServiziRuolo.Sort = "Codicelavoratore, DataInizio ASC"
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Attenzione")
        End Try

        If DbcMansione.Items.Count > 0 Then
            ' The list's CodiceMansione column is Short: the value is given in that type to match.
            DbcMansione.SelectedValue = CShort(_CodiceMansioneAnagrafe)
        End If


        Try
            ' Moves to the latest period. When the manager already sits on the last row, setting
            ' Position raises no PositionChanged, so the handler is called directly to fill the
            ' class list and the amounts. With no rows the first period is started.
            If BmbServiziRuolo.Count > 0 Then
                If BmbServiziRuolo.Position = BmbServiziRuolo.Count - 1 Then
                    Bmb_PositionChanged(BmbServiziRuolo, EventArgs.Empty)
                Else
                    BmbServiziRuolo.Position = BmbServiziRuolo.Count - 1
                End If
            Else
                ' l'utente inserisce la prima mansione
                AggiungiNuovo()
            End If


        Catch dbc As DBConcurrencyException
            VBGenerali.ShowError()
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Attenzione" & ex.StackTrace)
        End Try


    End Sub

    ''' <summary>
    ''' Narrows DvPosizioniRetributive to the positions valid on Datacorrente for the pay level of
    ''' CodiceMansione, and enables TxtScattoStipendio only for the older period. It returns False
    ''' and leaves the filter unchanged when VBLeggeImporti.LivelloStipendio gives -2, otherwise
    ''' True. CodiceMansione is only read, despite ByRef.
    ''' </summary>
    Private Function AggiornaTabellaPosizioni(ByVal Datacorrente As Date, ByRef CodiceMansione As Integer) As Boolean
        Dim NomeTabellaFiltrata As String
        Dim LivStipendio As Integer = 0
        Dim CodiceMansioneSelect As Integer = CodiceMansione

        LivStipendio = VBLeggeImporti.LivelloStipendio(CodiceMansioneSelect)
        ' A level of -2 ends the refresh: the list keeps its previous filter and the caller gets
        ' False.
        If LivStipendio = -2 Then
            CodiceMansioneSelect = VbAvvioPensione.DatiAnagrafe.CodiceMansione(True)

            Return False
        End If

        ' Only the older filter below uses the level, so this remap matters only for dates up to
        ' the cutoff.
        If LivStipendio = 31 Then LivStipendio = 30
        ' Livello somministranti , passa a livello 30
        ' Mezza Dirigenza e Dirigenza  passa a livello 30

        NomeTabellaFiltrata = "Anno = 1995"
        ' Later dates use one year's table for every level. Dates up to the cutoff use the older
        ' table, restricted to the level.
        If Datacorrente <= #12/31/1987# Then
            NomeTabellaFiltrata = "Anno = 1988 and Livello = " & LivStipendio & ""
        End If


        Dim Oldfilter As String = DvPosizioniRetributive.RowFilter
        ' The filter is reassigned only when it differs, so repeated calls for the same period and
        ' level do not rebuild the list under the combo. The step box is switched only together
        ' with a filter change.
        If Oldfilter = NomeTabellaFiltrata Then
            ' niente da fare lascio cosi com'e'
        Else
            DvPosizioniRetributive.RowFilter = Nothing
            DvPosizioniRetributive.RowFilter = NomeTabellaFiltrata
            If Datacorrente <= #12/31/1987# Then
                TxtScattoStipendio.Enabled = True
            Else
                TxtScattoStipendio.Enabled = False
            End If
            FiltroPosizioni = NomeTabellaFiltrata
        End If
        ' Sorting is applied on every successful call, even when the filter is kept.
        DvPosizioniRetributive.Sort = "Posizione"
        Return True
    End Function

    Private Sub MtxtDataIniziale_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MtxtDataIniziale.TextChanged
        ' Only typing by the user counts, because text pushed by binding or by code arrives while
        ' the box has no focus. An incomplete masked date fails CDate with InvalidCastException
        ' and ends the handler quietly. A complete date refilters the class list for the role
        ' shown.
        If sender.focused = False Then Return
        Dim DataCorrente As Date
        Dim CodiceMans As Integer
        Try
            DataCorrente = CDate(MtxtDataIniziale.Text)
            If DbcMansione.SelectedValue IsNot Nothing AndAlso DbcMansione.SelectedValue.ToString > "" Then
                CodiceMans = Val(DbcMansione.SelectedValue.ToString)

                AggiornaTabellaPosizioni(DataCorrente, CodiceMans)
            End If

        Catch exc As InvalidCastException
            ' stringa vuota , finita
            Exit Sub

        End Try

    End Sub

    ''' <summary>
    ''' Delete is offered only when the view has rows. New is always allowed from the grid.
    ''' </summary>
    Private Sub GrdServizi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrdServizi.GotFocus
        If BmbServiziRuolo.Count > 0 Then
            CmdElimina.Enabled = True
        Else
            CmdElimina.Enabled = False
        End If
        CmdNuovo.Enabled = True
    End Sub

    ''' <summary>
    ''' A commit error cancels the pending edit of the current row and shows the context on the
    ''' status bar. Parsing, cell-change and leave errors only show a message box. A
    ''' ConstraintException marks the row and the cell with error text and is not rethrown.
    ''' </summary>
    Private Sub GrdServizi_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles GrdServizi.DataError
        If e.Context = DataGridViewDataErrorContexts.Commit Then
            Dim stringa As String = "Errore: " & e.Context.ToString
            VBGenerali.MsgBar(stringa, 0)
            BmbServiziRuolo.CancelCurrentEdit()
        End If
        If e.Context = DataGridViewDataErrorContexts.CurrentCellChange Then
            MessageBox.Show("Cell change")
        End If
        If e.Context = DataGridViewDataErrorContexts.Parsing Then
            MessageBox.Show("parsing error")
        End If
        If e.Context = DataGridViewDataErrorContexts.LeaveControl Then
            MessageBox.Show("leave control error")
        End If

        If (TypeOf (e.Exception) Is ConstraintException) Then
            Dim view As DataGridView = CType(sender, DataGridView)
            view.Rows(e.RowIndex).ErrorText = "an error"
            view.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "an error"

            e.ThrowException = False
        End If
    End Sub
    Private Sub CmdNuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdNuovo.Click
        AggiungiNuovo()
    End Sub
    ''' <summary>
    ''' Checks the three required inputs, writes the fields that would otherwise stay unset,
    ''' recomputes the class name, and then sends the whole ServiziRuolo table back through
    ''' DaServiziRuolo.
    ''' </summary>
    Private Sub CmdSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSalva.Click

        If Not IsDate(MtxtDataIniziale.Text) Then
            ' Messaggio di errore
            MsgBox("E' necessario fornire la data iniziale del periodo", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If
        If DbcMansione.Text = "" Then
            MsgBox("E' necessaria la mansione", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If
        If CmbAnnoClasseStipendio.Text = "" Then
            MsgBox("E' necessaria la classe dello stipendio", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If

        ' possibili motivazioni:
        ' 1 = immissione ruolo per inizio attivita'
        ' 110= mancante  per alcune trasformazioni contratto
        ' 100=inserimento ordinario
        Dim Motivazione As Integer = 100
        ' trasformazione contratto danno due opzioni
        ' trasformazione anticipata ( stessa data di immissione in ruolo)
        ' trasformazione in ruolo di un precario gia' in servizio
        ' controlla se trasform. in Ruolo , se immis. cambia il codice default 100 in 110
        '
        ' immis: in ruolo , se si tratta della data in ruolo, solo in tal caso cambia il codice
        ' immissione ruolo = 100 (ifset parametro=0)
        ' trasformazione ruolo = 110(ifset parametro=1)

        If CDate(MtxtDataIniziale.Text) = #1/1/1996# Then
            ' The reason defaults to 100. The special start date in the code gives 110, and a
            ' start equal to the legal entry date gives 1. The first test wins, so a legal entry
            ' on the special date still gets 110.
            Motivazione = 110
        ElseIf CDate(MtxtDataIniziale.Text) = VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica Then
            Motivazione = 1
        End If

        ' The worker code is DBNull on a row just created, so the reason code is written only for
        ' new rows and existing rows keep theirs. The next test forces the row onto the loaded
        ' worker, which keeps it inside the view's filter.
        If IsDBNull(BmbServiziRuolo.Current("CodiceLavoratore")) Then
            BmbServiziRuolo.Current("CodiceLavoratore") = VbAvvioPensione.DatiAnagrafe.CodiceDipende
            BmbServiziRuolo.Current("CodiceMotivazione") = Motivazione
        End If
        If BmbServiziRuolo.Current("CodiceLavoratore") <> VbAvvioPensione.DatiAnagrafe.CodiceDipende Then
            BmbServiziRuolo.Current("CodiceLavoratore") = VbAvvioPensione.DatiAnagrafe.CodiceDipende
        End If

        ' se non trova  inserisce zero per mantenere le coerenze con il vecchio archivio
        If TxtScattoStipendio.Text = "" Then TxtScattoStipendio.Text = "0"
        ' The box is disabled from 1988 on and never hands its text to the row: the zero goes there too,
        ' or the empty step could not be parsed back and the form could not close.
        If IsDBNull(BmbServiziRuolo.Current("PosizioneStipendio")) Then BmbServiziRuolo.Current("PosizioneStipendio") = 0
        ' An empty ad personam box is stored as zero, like the step above.
        If TxtAdPersonam.Text = "" Then TxtAdPersonam.Text = "0"
        ' With no hours typed, the role's standard hours from VBLeggeImporti.Oremansione are
        ' stored instead.
        If TxtOre.Text = "" Then
            Dim Codicemans As Integer = DbcMansione.SelectedValue
            Dim oremansione As Integer = VBLeggeImporti.Oremansione(Codicemans)
            BmbServiziRuolo.Current("OrarioSvolto") = oremansione
        Else
            ' The hours shown reach the row here too: Mono's EndCurrentEdit takes no value from the boxes.
            BmbServiziRuolo.Current("OrarioSvolto") = CInt(TxtOre.Text)
        End If
        ' Under Mono the class and the role shown reach the row only when they are picked again: they are written here.
        If IsDBNull(BmbServiziRuolo.Current("AnnoClasseStipendio")) Then BmbServiziRuolo.Current("AnnoClasseStipendio") = CShort(CmbAnnoClasseStipendio.Text)
        If IsDBNull(BmbServiziRuolo.Current("CodiceMansione")) Then BmbServiziRuolo.Current("CodiceMansione") = DbcMansione.SelectedValue
        ' qualifica andrebbe modificata solo se esiste
        If Not IsDBNull(BmbServiziRuolo.Current("AnnoClasseStipendio")) Then
            ' The class name is recomputed from the start date and the selected position, so it
            ' follows edits of either one.
            Dim codiceposizione As String = CmbAnnoClasseStipendio.SelectedValue
            Dim DataCorrente As Date = MtxtDataIniziale.Text
            Dim nomeClasseCorrente As String = VbCarriera.Nomeclasse95(DataCorrente, codiceposizione)
            BmbServiziRuolo.Current("NomeClasseStipendio") = nomeClasseCorrente
        End If


        ' EndCurrentEdit commits the boxes into the row before the adapter sends every pending
        ' change of the table, and AcceptChanges then marks them as saved. On any error other than
        ' DuplicateNameException the current edit is cancelled and the message is shown. The
        ' Finally closes the connection in every case.
        Try
            Try
                BmbServiziRuolo.EndCurrentEdit()
                VbAvvioPensione.CnPensDip.Open()
                VbAvvioPensione.DaServiziRuolo.Update(VbAvvioPensione.DsArcPensDip, "ServiziRuolo")
                DvServiziRuolo.Table.AcceptChanges()

            Catch excpt As DuplicateNameException
                VBGenerali.MostraErrore(excpt, "", "")
            Catch exCorrent As Exception
                BmbServiziRuolo.CancelCurrentEdit()
                MsgBox(exCorrent.Message, MsgBoxStyle.Critical, "General Error")
            End Try

        Finally
            VbAvvioPensione.CnPensDip.Close()
        End Try
        ' The buttons that AggiungiNuovo disabled are enabled again after the attempt, whether the
        ' save worked or not.
        MtxtDataIniziale.Focus()
        CmdNuovo.Enabled = True
        CmdElimina.Enabled = True

    End Sub
    Private Sub CmdAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAnnulla.Click
        ' Cancelling also drops a row just added, which returns the manager to a saved row.
        BmbServiziRuolo.CancelCurrentEdit()
        CmdNuovo.Enabled = True
        CmdElimina.Enabled = True

    End Sub

    ''' <summary>
    ''' Acts only on a choice made by the user. If the chosen value is missing or does not convert
    ''' to a number, the handler stops. With a valid start date the class list is then refiltered
    ''' for the new role.
    ''' </summary>
    Private Sub CmbTipoMansione_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DbcMansione.SelectedIndexChanged
        If sender.focused = False Then Return
        Dim Codicemansione As Object
        Dim R1 As DataRow
        Try
            Dim Selezionato As Integer = sender.selectedvalue
            Dim Codicemans As Integer = DbcMansione.SelectedValue
            Codicemansione = Codicemans
        Catch exc As Exception
            Exit Sub
        End Try

        ' Rows.Find looks the role up by the primary key of Tabmansione. Its standard hours fill
        ' TxtOre only when the box is empty or 0, so hours the user typed are kept.
        R1 = VbAvvioPensione.DsArcPensDip.Tables("Tabmansione").Rows.Find(Codicemansione)
        If Not R1 Is Nothing Then
            If TxtOre.Text = "0" Or TxtOre.Text = "" Then
                TxtOre.Text = R1.Item("oreMansione")
            End If
        End If

        Try
            If IsDate(MtxtDataIniziale.Text) Then
                Dim DataInizio As Date = DateValue(MtxtDataIniziale.Text)
                Dim CodiceMans As Integer
                '  prendo i dati filtrandoli per il livello aziendale
                If DbcMansione.ValueMember.ToString > "" Then
                    CodiceMans = Val(DbcMansione.SelectedValue.ToString)
                    AggiornaTabellaPosizioni(DataInizio, CodiceMans)
                End If

            End If
        Catch exCorrent As Exception
            VBGenerali.MostraErrore(exCorrent, " Cambio mansione", "")
        End Try

    End Sub


    ''' <summary>
    ''' Filters keys in the numeric boxes. SepC is first turned into Sep. Then any code below 47,
    ''' other than 8 (backspace), 45 (minus), 43 (plus), 42 (star), 24 and Sep, and any code above
    ''' 57 becomes Chr(0). For example '7' (55) passes and 'a' (97) is replaced.
    ''' </summary>
    Private Sub TxtTesto_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtOre.KeyPress, _
            TxtOreAggiuntive.KeyPress, TxtScattoStipendio.KeyPress
        If sender.focused = False Then Return

        Dim dato As Short = Asc(e.KeyChar)
        If dato = VbAvvioPensione.SepC Then dato = VbAvvioPensione.Sep
        If (dato < 47 And dato <> 24 And dato <> 8 And dato <> 45 And
          dato <> VbAvvioPensione.Sep And dato <> 43 And dato <> 42) Then
            dato = 0
        ElseIf dato > 57 Then
            dato = 0
        End If
        e.KeyChar = Chr(dato)
    End Sub

    ''' <summary>
    ''' Enter moves forward and Ctrl+Enter moves back, and the key press is suppressed. Forward, the
    ''' date jumps to the role combo and TxtAdPersonam wraps round to the date. Backward, the date
    ''' jumps to TxtAdPersonam. All other fields follow the tab order.
    ''' </summary>
    Private Sub Tasto_Down(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
                Handles MtxtDataIniziale.KeyDown, TxtOre.KeyDown, TxtAdPersonam.KeyDown, TxtOreAggiuntive.KeyDown, _
                    TxtScattoStipendio.KeyDown _
            , DbcMansione.KeyDown, CmbAnnoClasseStipendio.KeyDown

        Dim nomecampo As String = sender.name
        Dim testo As String = sender.text
        Dim direzione As String = ""

        Select Case e.KeyValue
            Case 13
                If e.Control = False Then
                    e.SuppressKeyPress = True
                    If nomecampo = "MtxtDataIniziale" Then
                        DbcMansione.Focus()
                    ElseIf nomecampo = "TxtAdPersonam" Then
                        MtxtDataIniziale.Focus()
                    Else
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                    End If
                Else
                    ' control key down
                    e.SuppressKeyPress = True
                    If nomecampo = "MtxtDataIniziale" Then
                        TxtAdPersonam.Focus()
                    Else
                        Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Opens the step-dates dialog modally, preloaded with the current role, date and class. A date
    ''' before the legal entry date is refused, and a date that cannot be converted ends in the
    ''' error message.
    ''' </summary>
    Private Sub CmdGradoni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdGradoni.Click
        Dim DataCorrente As Date
        Try
            DataCorrente = MtxtDataIniziale.Text
            If DataCorrente < VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica Then
                MsgBox("La data riportata sembra errata", MsgBoxStyle.Critical, "Apre Quadro Gradoni")
                Exit Sub
            End If
            FrmCalcolaDateGradoni.CmbTipoMansione.SelectedValue = DbcMansione.SelectedValue
            FrmCalcolaDateGradoni.MDataCorrente.Text = MtxtDataIniziale.Text
            FrmCalcolaDateGradoni.EtiPosizioneStipendio.Text = CmbAnnoClasseStipendio.Text
            FrmCalcolaDateGradoni.ShowDialog()
        Catch exCorr As Exception
            VBGenerali.MostraErrore(exCorr, "Apre quadro Gradoni", "")
        End Try

    End Sub


    ''' <summary>
    ''' Fields turn blue when left and green when entered.
    ''' </summary>
    Private Sub Controllo_Lascia(ByVal sender As System.Object, ByVal e As System.EventArgs) _
       Handles MtxtDataIniziale.Leave, TxtOre.Leave, TxtScattoStipendio.Leave, TxtAdPersonam.Leave, DbcMansione.Leave _
, TxtOreAggiuntive.Leave, CmbAnnoClasseStipendio.Leave
        sender.backcolor = Color.Blue
    End Sub

    ''' <summary>
    ''' Entering the date, class or role field also puts a hint for that field in the form's title.
    ''' </summary>
    Private Sub Controllo_Entra(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles MtxtDataIniziale.GotFocus, TxtOre.GotFocus, TxtScattoStipendio.GotFocus, TxtAdPersonam.GotFocus, DbcMansione.GotFocus _
, TxtOreAggiuntive.GotFocus, CmbAnnoClasseStipendio.GotFocus
        sender.backcolor = Color.Green
        Dim nomecampo As String = sender.name
        Select Case nomecampo
            Case "MtxtDataIniziale"
                Me.Text = "Indicare la data corrente"
            Case "CmbAnnoClasseStipendio"
                Me.Text = "Indicare la classe di stipendio (gradoni)"
            Case "DbcMansione"
                Me.Text = "Scegliere la qualifica posseduta alla data indicata"
        End Select

    End Sub

    Private Sub CmdCarriera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCarriera.Click
        ' The pending edit is dropped before the entry dialog opens modally.
        BmbServiziRuolo.CancelCurrentEdit()
        FrmImmissioneRuolo.ShowDialog()

    End Sub
    ''' <summary>
    ''' Deletes the current period after confirmation and writes the deletion to the database at
    ''' once, so the form cannot undo it. It acts only while the button has focus.
    ''' </summary>
    Private Sub CmdElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdElimina.Click

        If sender.focused = False Then Return

        Dim msg As String = "Elimino il record corrente. Impossibile annullare.   Continuo?"
        Dim style As Integer = MsgBoxStyle.YesNo
        Dim title As String = "Attenzione"
        Dim response As Integer = MsgBox(msg, style, title)
        If response = MsgBoxResult.No Then ' User chose No.
            Exit Sub
        End If

        ' This is the same manager as BmbServiziRuolo, because the form's BindingContext returns
        ' one manager per data source.
        Dim BmbInserimento As BindingManagerBase = Me.BindingContext(DvServiziRuolo)
        Dim keyToFind(1) As Object
        keyToFind(0) = CStr(GrdServizi.CurrentRow.Cells(0).Value.ToString())
        keyToFind(1) = CDate(GrdServizi.CurrentRow.Cells(1).Value.ToString())
        Try
            Try
                Dim rowIndex As Integer = BmbInserimento.Position
                BmbInserimento.RemoveAt(rowIndex)

                VbAvvioPensione.CnPensDip.Open()
                VbAvvioPensione.DaServiziRuolo.Update(VbAvvioPensione.DsArcPensDip, "ServiziRuolo")
                DvServiziRuolo.Table.AcceptChanges()

            Catch exCorrent As Exception
                MsgBox(exCorrent.Message, MsgBoxStyle.Critical, "General Error")
            End Try

        Finally
            VbAvvioPensione.CnPensDip.Close()
        End Try
        ' If the last period was removed, a new empty one is started, so the form always has a row
        ' to edit.
        If BmbServiziRuolo.Count = 0 Then
            BmbServiziRuolo.EndCurrentEdit()
            AggiungiNuovo()
        End If

        CmdSalva.Enabled = True
        CmdElimina.Enabled = False
        GrdServizi.Focus()
    End Sub

    ''' <summary>
    ''' Clears every period after confirmation, then starts a new empty one if nothing is left, as
    ''' after a single delete.
    ''' </summary>
    Private Sub CmdAzzera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAzzera.Click
        ' questa procedura cancella tutti gli elementi
        Dim messaggio As String = "Cancello tutti i dati " & vbCrLf
        messaggio = messaggio & "Proseguo?"
        Dim ris As Integer = MsgBox(messaggio, MsgBoxStyle.YesNo, "Attenzione")
        If ris = MsgBoxResult.Yes Then
            '
            '   procedura di cancellazione intera riga servizi
            '
            Try
                Try
                    Dim righeRimaste As Integer
                    ' Removing index 0 until the view is empty deletes only the rows inside the
                    ' view's filter, that is the loaded worker's periods. All the deletions reach
                    ' the database in the single Update below.
                    While DvServiziRuolo.Count <> 0
                        BindingContext(DvServiziRuolo).RemoveAt(0)
                        righeRimaste = VbAvvioPensione.DsArcPensDip.Tables("ServiziRuolo").Rows.Count
                    End While
                    VbAvvioPensione.CnPensDip.Open()
                    VbAvvioPensione.DaServiziRuolo.Update(VbAvvioPensione.DsArcPensDip, "ServiziRuolo")
                    DvServiziRuolo.Table.AcceptChanges()

                Catch exCorrent As Exception
                    MsgBox(exCorrent.Message, MsgBoxStyle.Critical, "General Error")
                End Try

            Finally

                VbAvvioPensione.CnPensDip.Close()

            End Try
            If BmbServiziRuolo.Count = 0 Then
                AggiungiNuovo()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Maps a class year count to its band label for start dates after the cutoff. For example 10
    ''' gives "9-14" and 40 gives "da 35". Earlier dates, negative values and values between the
    ''' bands, such as 2.5, give "NN".
    ''' </summary>
    Private Function Nomeclasse(ByVal datacorrente As Object, ByVal AnnoClasse As Object) As String
        If datacorrente > #12/31/1995# Then


            Select Case AnnoClasse
                Case 0 To 2
                    Return "0-2"
                Case 3 To 8
                    Return "3-8"
                Case 9 To 14
                    Return "9-14"
                Case 15 To 20
                    Return "15-20"
                Case 21 To 27
                    Return "21-27"
                Case 28 To 34
                    Return "28-34"
                Case Is > 34
                    Return "da 35"
            End Select
        End If
        Return "NN"
    End Function

    ''' <summary>
    ''' Commits any pending edit, or drops it if it cannot be committed, then adds a row through the
    ''' currency manager and prefills the boxes. The role comes from the combo if one is selected,
    ''' otherwise from the worker's record, with that role's hours, class 0 and an empty ad
    ''' personam. New and Delete stay disabled until the row is saved or cancelled.
    ''' </summary>
    Private Function AggiungiNuovo() As Boolean
        Dim OraMansione As String
        Dim codiceMansione As Integer
        Dim NomeMansione As String
        Try
            BmbServiziRuolo.EndCurrentEdit()
        Catch exCurrent As Exception
            BmbServiziRuolo.CancelCurrentEdit()
        End Try

        OraMansione = _OrarioMansioneAnagrafe.ToString
        codiceMansione = _CodiceMansioneAnagrafe.ToString
        NomeMansione = _NomeMansioneAnagrafe
        ' A role already chosen in the combo carries over to the new row. OraMansione is passed to
        ' VBGenerali.TrovaDatiMansione only when that role differs from the worker's own, and it
        ' is then written to TxtOre below.
        If Not (IsNothing(DbcMansione.SelectedValue)) Then
            codiceMansione = DbcMansione.SelectedValue
            If codiceMansione <> _CodiceMansioneAnagrafe.ToString Then
                VBGenerali.TrovaDatiMansione(codiceMansione, "", OraMansione, 0)
            End If
        End If

        Try
            BmbServiziRuolo.AddNew()
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Nuovo dato", "")
        End Try


        Try
            If DbcMansione.Items.Count > 0 Then
                ' The value is given as Short to match the list's CodiceMansione column, as in
                ' Load.
                DbcMansione.SelectedValue = CShort(codiceMansione)
            End If
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Inserimento mansione", "")
        End Try

        Try
            TxtAdPersonam.Text = ""
            TxtAnnoClasseStipendio.Text = "0"
            TxtOre.Text = OraMansione.ToString
            CmbAnnoClasseStipendio.SelectedValue = "0"
            CmdElimina.Enabled = False
            CmdNuovo.Enabled = False
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Nuova data" & ex.StackTrace, "")
        End Try

        MtxtDataIniziale.Focus()
        Return True
    End Function

    ''' <summary>
    ''' Refreshes the dependent displays when the current row changes. It clears the three amount
    ''' labels first, so a new or invalid row shows none, then mirrors the position to the
    ''' navigator. For a saved row it refilters the class list for that row's date and role, selects
    ''' its class, and shows the amounts with N0 formatting (thousands separators, no decimals).
    ''' </summary>
    Private Sub Bmb_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim indice As Integer = BmbServiziRuolo.Position
        Dim datacorr As Date, CodiceMans As Integer
        EtiStipendi.Text = ""
        EtiFunzione.Text = ""
        EtiContingenza.Text = ""
        If indice < 0 Then Exit Sub
        ServiziRuoloBindingSource.Position = indice
        Try

            ' Rows created by AddNew are skipped, because their date and role are still DBNull and
            ' would not convert below.
            If BmbServiziRuolo.Current.isnew = False Then
                If indice >= 0 And indice < DvServiziRuolo.Count Then
                    CodiceMans = BmbServiziRuolo.Current("Codicemansione")
                    datacorr = BmbServiziRuolo.Current("DataInizio")
                    ' inserite qualifica e mansione
                    Dim Norme As Integer = DvServiziRuolo(indice).Item("AnnoClasseStipendio")
                    Try
                        AggiornaTabellaPosizioni(datacorr, CodiceMans)

                        CmbAnnoClasseStipendio.Text = Norme

                    Catch ex As Exception
                        VBGenerali.MostraErrore(ex, "Errore in tabella servizi ruolo", "")
                    End Try

                    ' e adesso riempio gli stipendi
                    Try
                        EtiStipendi.Text = VBLeggeImporti.ImpStipendi(Norme, CodiceMans, datacorr).ToString("N0")
                        EtiFunzione.Text = VBLeggeImporti.ImpFunzione(Norme, CodiceMans, datacorr).ToString("N0")
                        EtiContingenza.Text = VBLeggeImporti.ImpContingenza(CodiceMans, datacorr, 1).ToString("N0") ' gia in euro
                    Catch ex As Exception
                        VBGenerali.MostraErrore(ex, " Cambio Riga Ruolo ", "")
                    End Try


                End If

            End If


        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Errore in tabella servizi ruolo", "")
        End Try

    End Sub

    ''' <summary>
    ''' Passes navigator moves on to the currency manager. The inequality test ends the round trip
    ''' with Bmb_PositionChanged, which writes the same position back, and position -1 of an empty
    ''' list is ignored.
    ''' </summary>
    Private Sub Navigatore_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If ServiziRuoloBindingSource.Position >= 0 AndAlso ServiziRuoloBindingSource.Position <> BmbServiziRuolo.Position Then
            BmbServiziRuolo.Position = ServiziRuoloBindingSource.Position
        End If
    End Sub

    Private Sub CmdStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdStampa.Click
        If sender.focused = False Then Return

        Dim anteprima As New ClsPrintPreviewDialogSelectPrinter

        With StampaDatiRuolo
            .PrinterSettings = VbStampaFunzioni.DocumentoCampione.PrinterSettings
            .DefaultPageSettings = VbStampaFunzioni.DocumentoCampione.DefaultPageSettings
            .DocumentName = VbAvvioPensione.DatiAnagrafe.Cognome & " " & VbAvvioPensione.DatiAnagrafe.Nome & " Dati Utili Stipendi "
            ' Removing the handler before adding it leaves a single PrintPage handler after
            ' repeated clicks, so each page is not drawn once for every earlier click.
            RemoveHandler StampaDatiRuolo.PrintPage, AddressOf StampaDatiRuolo_StampaPagina
            AddHandler StampaDatiRuolo.PrintPage, AddressOf StampaDatiRuolo_StampaPagina
        End With

        anteprima.Document = StampaDatiRuolo
        anteprima.ShowDialog()

    End Sub

    ''' <summary>
    ''' Draws the report from three buffers: header lines filled by RptInizioReport, the body filled
    ''' by StampaCorpoDatiRuolo from a copy of the filtered view, and notes filled by
    ''' StampaNotaBene. Entries with an empty Nome are skipped, and no further page is requested.
    ''' </summary>
    Private Sub StampaDatiRuolo_StampaPagina(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim margine As Integer = VbStampaFunzioni.FoglioStampa.MargineSinistro
        Dim larghezza As Integer = VbStampaFunzioni.FoglioStampa.MargineSinistro + VbStampaFunzioni.FoglioStampa.BaseAreaStampa
        Dim margineSup As Integer = VbStampaFunzioni.FoglioStampa.MargineSuperiore
        Dim margineInf As Integer = VbStampaFunzioni.FoglioStampa.MargineInferiore
        StampaDatiRuolo.DefaultPageSettings = VbStampaFunzioni.DocumentoCampione.DefaultPageSettings

        ' Index 0 of riga, colonna and DatiNotaBene is never printed, because the loops start at 1.
        ' Example: 10 grid columns and 5 rows give colonne = 11 and righe = 26.
        Dim riga(35) As VbStampaFunzioni.TipoDatiStampa
        Dim colonne As Integer = GrdServizi.Columns.Count + 1
        Dim righe As Integer = DvServiziRuolo.Count + 1 + 20
        Dim colonna(colonne, righe) As VbStampaFunzioni.TipoDatiStampa
        Dim DatiNotaBene(7) As VbStampaFunzioni.TipoDatiStampa
        Dim mese As Integer

        VbStampaFunzioni.RptInizioReport(riga, "Dati Stipendi", "Forniti")


        VBStampaReport.StampaCorpoDatiRuolo(colonna, DvServiziRuolo.ToTable, mese, e)
        VbStampaFunzioni.StampaNotaBene(DatiNotaBene, e)

        For indice As Integer = 1 To 35
            Dim dato As VbStampaFunzioni.TipoDatiStampa = riga(indice)
            If dato.Nome > "" Then VbStampaFunzioni.StampaTestoCor(dato, e)
        Next
        Dim conta As Integer

        For conta = 1 To righe
            For ind As Integer = 1 To colonne
                Dim dato As VbStampaFunzioni.TipoDatiStampa = colonna(ind, conta)
                If dato.Nome > "" Then VbStampaFunzioni.StampaTestoCor(dato, e)
            Next
        Next
        For indice As Integer = 1 To 6

            Dim dato As VbStampaFunzioni.TipoDatiStampa = DatiNotaBene(indice)
            If dato.Nome > "" Then VbStampaFunzioni.StampaTestoCor(dato, e)
        Next


    End Sub

    Private Sub BindingManagerBase_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BindingManagerBase_AggiuntoNuovo(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' These helpers move the shared currency manager, so the boxes, the grid and the navigator all
    ''' follow.
    ''' </summary>
    Private Sub MoveNext()
        BmbServiziRuolo.Position += 1
    End Sub
    Private Sub MovePrevious()
        BmbServiziRuolo.Position -= 1
    End Sub

    Private Sub MoveFirst()
        BmbServiziRuolo.Position = 0
    End Sub

    Private Sub MoveLast()
        BmbServiziRuolo.Position = BmbServiziRuolo.Count - 1
    End Sub

    ''' <summary>
    ''' Acts only when the grid has focus. It refilters the class list for the date and role shown,
    ''' copies TxtAnnoClasseStipendio into the class combo, and enables Delete only while a grid row
    ''' is selected.
    ''' </summary>
    Private Sub GrdServizi_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If sender.focused = False Then Return
        Try
            If IsDate(MtxtDataIniziale.Text) Then
                Dim DataInizio As Date = DateValue(MtxtDataIniziale.Text)
                Dim CodiceMans As Integer
                '  prendo i dati filtrandoli per il livello aziendale
                If DbcMansione.ValueMember.ToString > "" Then
                    CodiceMans = Val(DbcMansione.SelectedValue.ToString)
                    AggiornaTabellaPosizioni(DataInizio, CodiceMans)
                End If

            End If
            CmbAnnoClasseStipendio.Text = TxtAnnoClasseStipendio.Text

        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Errore in tabella servizi", "")
        End Try
        If GrdServizi.SelectedRows.Count > 0 Then
            CmdElimina.Enabled = True
        Else
            CmdElimina.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Prefills a row added from the grid with the loaded worker, reason 100 and the worker's role,
    ''' the same defaults an ordinary period gets in CmdSalva.
    ''' </summary>
    Private Sub GrdServizi_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs)
        With e.Row
            .Cells("CodiceLavoratore").Value = _CodiceDipende
            .Cells("CodiceMotivazione").Value = 100
            .Cells("CodiceMansione").Value = _CodiceMansioneAnagrafe
        End With
    End Sub
End Class
