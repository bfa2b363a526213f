Partial Public Class FrmDirigenti_Stipendi
    Inherits System.Windows.Forms.Form

    Dim BdsImportiStipendiDirigenti As New BindingSource
    ''' <summary>
    ''' 1/1/1900 is the same bound used in the Load check to mean "no career start".
    ''' </summary>
    Dim DataInizioCarrieraDirigenti As Date = #1/1/1900#
    Dim DvMesiStipendio As New DataView
    Dim C_Stip As New VbClassi.ClsStipendiDirigenti
    Dim FlagInserito As Boolean = False

    Public Sub New()

        ' Chiamata richiesta dalla finestra di progettazione.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        InizializzaBinding()
    End Sub
    Private Sub InizializzaBinding()
        Try
            ' Visualizzazione dei Compensi mensili
            BdsImportiStipendiDirigenti.DataSource = DsArcPensDip.CompensiMensiliDirigenti
            ' Rows are ordered by year, then month, so the last position holds the latest month
            ' entered.
            BdsImportiStipendiDirigenti.Sort = "Anno ASC, NumeroMese ASC"

            ' Only the designer columns and the month combo column are shown, not one per table
            ' column.
            GrdCompensiMensiliDigenti.AutoGenerateColumns = False
            GrdCompensiMensiliDigenti.DataSource = BdsImportiStipendiDirigenti
            BdnImportiStipendiDirigenti.BindingSource = BdsImportiStipendiDirigenti

            ' inserisce la colonna dei Ndni dei mesi
            Dim TxtColumnMeseStipendio As New DataGridViewComboBoxColumn()
            'IL DATASOURCE E IL DISPLAYMEMBER PER LA COLLEGAMENTO AD UNA COMBO (PER INSERIRE IL NOME
            ' DEL MESE) AL POSTO DELL'INSERIMENTO DEL NUMERO MESE
            TxtColumnMeseStipendio.DataSource = DsArcPensDip.Tables("DatiMesi")
            TxtColumnMeseStipendio.DataPropertyName = "NumeroMese"
            TxtColumnMeseStipendio.Name = "NomeMese"
            TxtColumnMeseStipendio.DisplayMember = "NomeMese"
            TxtColumnMeseStipendio.ValueMember = "NumeroMese"
            TxtColumnMeseStipendio.HeaderText = "Nome Mese"
            TxtColumnMeseStipendio.DisplayStyle = DataGridViewComboBoxDisplayStyle.DropDownButton
            GrdCompensiMensiliDigenti.Columns.Insert(2, TxtColumnMeseStipendio)
            ' Index 2 is the combo column just inserted; the designer columns from index 2 onward
            ' shift one place right.
            GrdCompensiMensiliDigenti.Columns(2).Width = 100

            GrdCompensiMensiliDigenti.ShowCellErrors = True

            'COLLEGAMENTO DELLA COMBO DEI MESI (VISUALIZZA IL NOME DEL NESE)
            ' in modo da poter inserire anche il nome del mese e non solo il numero
            'Collego la data view del mese con l'archivio Dei mesi in modo da poter visualizare il
            ' nome del nese nella cella del datagrid
            DvMesiStipendio.Table = DsArcPensDip.Tables("DatiMesi")
            ' Only rows with TipoCalcolo 'M' are offered in the combo, while the grid column reads
            ' the whole DatiMesi table, so the grid can show month names the combo cannot select.
            DvMesiStipendio.RowFilter = "TipoCalcolo like 'M'"

            'Collego la combo con la dataview ed avendo già collegato la colonna del mese alla
            ' datagrid, quest'operazione serve solo per ottenere una corrispondeza fra il
            ' numero e il nome del mese da visualizzare
            CmbMeseStipendio.DisplayMember = "NomeMese"
            CmbMeseStipendio.ValueMember = "NumeroMese"
            ' DisplayMember and ValueMember are set before DataSource so the combo binds once with
            ' the right members, and the SelectedValue binding on NumeroMese relies on ValueMember
            ' being set.
            CmbMeseStipendio.DataSource = DvMesiStipendio

            '----------------------------------------------------------------------------
            ' COLLEGAMENTO DEI CAMPI DEI DATI CON IL BINDING SOURCE

            EtiCodiceDipende.DataBindings.Add("Text", BdsImportiStipendiDirigenti, "CodiceLavoratore")
            EtiCodiceValuta.DataBindings.Add("Text", BdsImportiStipendiDirigenti, "CodiceValuta")

            MTxtAnnoStipendio.DataBindings.Add("Text", BdsImportiStipendiDirigenti, "Anno")
            CmbMeseStipendio.DataBindings.Add("SelectedValue", BdsImportiStipendiDirigenti, "NumeroMese")
            TxtStipendioBase.DataBindings.Add("Text", BdsImportiStipendiDirigenti, "StipendioBase")

            TxtVacanza.DataBindings.Add("Text", BdsImportiStipendiDirigenti, "Vacanza")
            TxtContingenza.DataBindings.Add("Text", BdsImportiStipendiDirigenti, "Contingenza")

            TxtRetribuzionePosizione_Fissa.DataBindings.Add("Text", BdsImportiStipendiDirigenti, "RetribuzionePosizione_Fissa")
            TxtRetribuzionePosizione_Variabile.DataBindings.Add("Text", BdsImportiStipendiDirigenti, "RetribuzionePosizione_Variabile")
            TxtRetribuzioneRisultato.DataBindings.Add("Text", BdsImportiStipendiDirigenti, "RetribuzioneRisultato")

            TxtAdPersonam.DataBindings.Add("Text", BdsImportiStipendiDirigenti, "AdPersonam")
            TxtAltreVoci_Stipendio.DataBindings.Add("Text", BdsImportiStipendiDirigenti, "AltreVoci_Stipendio")

            TxtCompensiAccessori.DataBindings.Add("Text", BdsImportiStipendiDirigenti, "CompensiAccessori")
            TxtIndennitaReggenza.DataBindings.Add("Text", BdsImportiStipendiDirigenti, "IndennitaReggenza")

            TxtCompensiAccessori_Altri.DataBindings.Add("Text", BdsImportiStipendiDirigenti, "CompensiAccessori_Altri")

            EtiTotale_Complessivo.DataBindings.Add("Text", BdsImportiStipendiDirigenti, "Totale_Complessivo")
            EtiTotale_AltriCompensi.DataBindings.Add("Text", BdsImportiStipendiDirigenti, "Totale_AltriCompensi")
            EtiTotaleBase.DataBindings.Add("Text", BdsImportiStipendiDirigenti, "TotaleBase")
            EtiTotale_CompensiAccessori.DataBindings.Add("Text", BdsImportiStipendiDirigenti, "Totale_CompensiAccessori")

            ' The form shows a zero optional amount as an empty box (AggiornaCaselleTesto): an empty
            ' amount box holds no amount. Under Mono every box is validated on closing, and an empty
            ' one that failed to parse kept the form from closing.
            For Each Casella As TextBox In Panel3.Controls.OfType(Of TextBox)()
                AddHandler Casella.DataBindings("Text").Parse, AddressOf ImportoVuoto
            Next

            '----------------------------------------------------------------------------
            AddHandler BdsImportiStipendiDirigenti.PositionChanged, AddressOf BdsImportiStipendiDirigenti_CambiaPosizione
        Catch ex As Exception
            ' Any failure stops the remaining steps, so later bindings and the PositionChanged
            ' handler are left unset.
            MostraErrore(ex, "Inizializza collegamenti", "")
        End Try
    End Sub

    Private Sub ImportoVuoto(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If CStr(e.Value) = "" Then e.Value = DBNull.Value
    End Sub

    Private Sub FrmStipendiDirigenti_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' se la data di carriera non è valida non procede al caricamento
            Dim CodiceDipende As String = DatiAnagrafe.CodiceDipende
            Dim DataInizioCarriera As Date = Date.MinValue

            BdsImportiStipendiDirigenti.Filter = Nothing
            ' Without wildcards, "like" matches the worker code exactly, so only this manager's
            ' months are listed and navigated.
            BdsImportiStipendiDirigenti.Filter = "CodiceLavoratore like '" & CodiceDipende & "'"
            BdnImportiStipendiDirigenti.Items.Item("TstCodiceDipende").Text = CodiceDipende


            ' Cerca la data di carriera
            VBLeggeArchivi.TrovaDataInizioCarrieraDirigente(CodiceDipende, DataInizioCarriera)

            ' DataInizioCarriera starts at Date.MinValue, so a lookup that leaves it unchanged
            ' lands here too; any date up to 1/1/1900 counts as a missing career start.
            If DataInizioCarriera <= #1/1/1900# Then
                MsgBox("Manca la data di inizio carriera dirigente", MsgBoxStyle.Critical, "Attenzione")

                FrmDirigente_DataIniziale.ShowDialog()
                ' The form closes whatever the dialog does, so the months can only be edited after
                ' reopening it once the date exists.
                Me.Close()
            Else
                DataInizioCarrieraDirigenti = DataInizioCarriera


                ' se non vi sono mesi inseriti
                If BdsImportiStipendiDirigenti.Count = 0 Then
                    ' With no months for this manager, an empty row is added and its year defaults
                    ' to the year the career started.
                    BdsImportiStipendiDirigenti.AddNew()
                    MTxtAnnoStipendio.Text = DataInizioCarriera.Year.ToString
                    C_Stip.AnnoCorrente = DataInizioCarriera.Year
                Else
                    ' esegue il loop delle date precedemtemente inserite per il
                    ' dipendente interessato ed effettua il riposizionamento in
                    ' base all'anno AnnoMese
                    Call MoveLast()
                End If

                ' spostiamo nell'etichetta la data di inizio carriera del dirigente appena trovata e
                ' visualizzata nella struttura dirigenziale corrente.
                If DataInizioCarriera > #1/1/1900# Then
                    ' Shown in the short date format of the current culture.
                    EtiDataInizioCarrieraDirigente.Text = DataInizioCarriera.ToShortDateString()
                End If


                ' imposta il focus iniziale
                MTxtAnnoStipendio.Focus()
            End If
        Catch ex As Exception
            ShowError()
        End Try
    End Sub

#Region "Inizializzazione"
    Private Sub Controllo_Lascia(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtStipendioBase.Leave, TxtVacanza.Leave, TxtContingenza.Leave, TxtAdPersonam.Leave, TxtRetribuzionePosizione_Fissa.Leave, TxtRetribuzionePosizione_Variabile.Leave, CmbMeseStipendio.Leave, MTxtAnnoStipendio.Leave, TxtRetribuzioneRisultato.Leave, TxtAltreVoci_Stipendio.Leave, TxtCompensiAccessori.Leave, TxtCompensiAccessori_Altri.Leave, TxtIndennitaReggenza.Leave
        ' The sender is late-bound, so this works for every text box and combo in the list; a
        ' control without BackColor would fail here at run time.
        sender.backcolor = Color.Blue
    End Sub
    Private Sub Controllo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtStipendioBase.Enter, TxtVacanza.Enter, TxtContingenza.Enter, TxtAdPersonam.Enter, TxtRetribuzionePosizione_Variabile.Enter, TxtRetribuzionePosizione_Fissa.Enter, CmbMeseStipendio.Enter, MTxtAnnoStipendio.Enter, TxtRetribuzioneRisultato.Enter, TxtAltreVoci_Stipendio.Enter, TxtCompensiAccessori.Enter, TxtCompensiAccessori_Altri.Enter, TxtIndennitaReggenza.Enter
        ' Green marks the field being edited; Controllo_Lascia turns it blue on leaving.
        sender.backcolor = Color.Green
    End Sub
#End Region

End Class
