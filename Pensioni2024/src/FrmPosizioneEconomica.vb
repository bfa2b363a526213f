''' <summary>
''' Maintains the economic position records (codes 120 and 121) of the employee in DatiAnagrafe.
''' These records are rows of the ServiziRuolo table in DsArcPensDip, edited through BdsPosizione,
''' while DvRuolo shows all of that employee's service rows in GrdRuolo. The constructor binds the
''' controls, and Load then filters both sources by employee. Saving validates the current row and,
''' for a new row, fills it from the latest earlier service row before Memorizza writes the table
''' and AggiornaCarriera runs. Deleting and updating adjust ImportoAdPersonam on the service rows
''' that fall within each position's date range.
''' </summary>
Public Class FrmPosizioneEconomica
    ''' <summary>
    ''' Two-row lookup (120 and 121) that feeds CmbPosizioneEconomica; CreaTabella builds it and
    ''' CaricaDatiTabella fills it.
    ''' </summary>
    Dim TabellaPosizioni As New DataTable
    ''' <summary>
    ''' View over ServiziRuolo, filtered to the employee and sorted by DataInizio in Load. Because
    ''' of that sort, DvRuolo.Find in CmdSalva_Click searches by start date.
    ''' </summary>
    Dim DvRuolo As New DataView
    ''' <summary>
    ''' Set in Load from DatiAnagrafe.CodiceMansione and passed to TrovaDatiMansione.
    ''' </summary>
    Dim _CodiceMansione As String = ""
    Dim _Datacorrente As Date = DataErrata 'quando da errore non scatta
    ''' <summary>
    ''' The binding is set up here so that it is already in place when Load applies the employee
    ''' filters.
    ''' </summary>
    Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        InizializzaBinding()
    End Sub
#Disable Warning IDE1006 ' Stili di denominazione
    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
#Enable Warning IDE1006 ' Stili di denominazione
        If BdsPosizione.Position >= 0 AndAlso BdsPosizione.Current.IsNew Then BdsPosizione.CancelEdit() ' the empty row of "Nuovo" is neither checked nor saved
        ' Close raises FrmArchiviSalva_FormClosed, which offers to save pending changes. The
        ' CancelEdit above keeps the blank new row out of that check.
        Close()
        BdsPosizione.DataSource = Nothing ' under Mono Dispose leaves this form's list and grid on the table's shared view
        Dispose()
    End Sub
    ''' <summary>
    ''' The lookup table is created and filled before the combo binds to it. BdsPosizione and
    ''' DvRuolo both sit on ServiziRuolo, so edits made here also show in GrdRuolo.
    ''' </summary>
    Private Sub InizializzaBinding()
        CreaTabella()
        CaricaDatiTabella()
        DvRuolo.Table = DsArcPensDip.Tables("ServiziRuolo") 'elenco servizi gestiti dall'holder della mansione irg
        BdsPosizione.DataSource = DsArcPensDip.Tables("ServiziRuolo") 'elenco servizi gestiti dall'holder della mansione irg
        ' Both grids show only their designer-defined columns. CmdElimina_Click reads GrdPosizioni
        ' cells by index, so it depends on that column order.
        GrdPosizioni.AutoGenerateColumns = False
        GrdPosizioni.DataSource = BdsPosizione
        GrdRuolo.AutoGenerateColumns = False
        GrdRuolo.DataSource = DvRuolo


        CmbPosizioneEconomica.DisplayMember = "Posizione"
        CmbPosizioneEconomica.ValueMember = "CodiceMotivazione"
        ' DisplayMember and ValueMember are set before DataSource, so the combo never lists the
        ' rows with their default text.
        CmbPosizioneEconomica.DataSource = TabellaPosizioni

        ' SelectedValue carries the Int32 code from TabellaPosizioni into CodiceMotivazione of the
        ' current row.
        CmbPosizioneEconomica.DataBindings.Add("SelectedValue", BdsPosizione, "CodiceMotivazione")
        EtiCodiceDipende.DataBindings.Add("Text", BdsPosizione, "CodiceLavoratore")
        MtxtDataIniziale.DataBindings.Add("Text", BdsPosizione, "DataInizio") '10-06-2020
        TxtImportoPosizione.DataBindings.Add("Text", BdsPosizione, "ImportoAdPersonam")
    End Sub
    ''' <summary>
    ''' Runs after InizializzaBinding. It narrows both sources to the employee, picks the row to
    ''' show and fills the job label.
    ''' </summary>
    Private Sub FrmPosizioneEconomica_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim _CodiceDipende = DatiAnagrafe.CodiceDipende
        Try
            ' The old filter is cleared first, so the new one replaces it and is not combined with
            ' it.
            DvRuolo.RowFilter = Nothing
            ' A LIKE pattern with no wildcard matches the code exactly. The code is placed into
            ' the expression as it is.
            DvRuolo.RowFilter = "codicelavoratore like '" & _CodiceDipende & "'"
            DvRuolo.Sort = "DataInizio ASC"

            ' With no service rows there is no earlier row to copy when saving, so the user is
            ' told to enter service rows first.
            If DvRuolo.Count = 0 Then
                MsgBox("Per inserire le posizioni economiche è necessario inserire i servizi di ruolo", MsgBoxStyle.Exclamation, "Attenzione")
                Me.Close()
            End If
        Catch ex As Exception
            MostraErrore(ex, "Attenzione")
        End Try


        Try
            BdsPosizione.Filter = Nothing
            ' Only rows with code 120 or 121 reach the grid and the editors. Other service rows of
            ' the employee stay hidden here but remain in DvRuolo.
            BdsPosizione.Filter = "codicelavoratore like '" & _CodiceDipende & "'  and (CodiceMotivazione = 120 or CodiceMotivazione = 121)  "
            BdsPosizione.Sort = "DataInizio ASC"
            ' An empty list gets a blank row ready for the first entry. Otherwise the last row is
            ' shown, which has the latest DataInizio because of the sort.
            If BdsPosizione.Count = 0 Then
                BdsPosizione.AddNew()

            Else
                BdsPosizione.MoveLast()
            End If
        Catch ex As Exception
            MostraErrore(ex, "Attenzione")

        End Try

        '' Mettere l'associazione sulla mansione
        '' qua visualizzo il collegamento tra mansione posati e mansione irg

        _CodiceMansione = DatiAnagrafe.CodiceMansione
        ' The label stays blank unless TrovaDatiMansione supplies a name.
        Dim NomeMansione As String = ""
        Dim CodiceCategoria As Integer = 0
        TrovaDatiMansione(_CodiceMansione, NomeMansione, CodiceCategoria)
        EtiNomeMansione.Text = NomeMansione
        Try
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' HasChanges covers the whole dataset. Answering No leaves the changes in memory without
    ''' rejecting them.
    ''' </summary>
    Private Sub FrmArchiviSalva_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            If DsArcPensDip.HasChanges Then
                Dim Msg As String = "I dati sono cambiati. Li salvo?"
                Dim Titolo As String = "Attenzione"
                Dim Ris As MsgBoxResult = MsgBox(Msg, MsgBoxStyle.YesNo, Titolo)
                If Ris = MsgBoxResult.Yes Then
                    Memorizza()
                End If
            End If
        Catch ex As Exception
            MostraErrore(ex, "Chiusura Quadro")

        End Try
    End Sub
    ''' <summary>
    ''' Leaving an editor turns it blue and entering one turns it green. The late-bound
    ''' sender.backcolor works on any of the listed controls.
    ''' </summary>
    Private Sub Controllo_Lascia(sender As Object, e As EventArgs) Handles CmbPosizioneEconomica.Leave, TxtImportoPosizione.Leave, MtxtDataIniziale.Leave
        sender.backcolor = Color.Blue
    End Sub
    Private Sub Controllo_Entra(sender As Object, e As EventArgs) Handles CmbPosizioneEconomica.GotFocus, TxtImportoPosizione.GotFocus, MtxtDataIniziale.GotFocus

        sender.backcolor = Color.Green
        Dim NomeControllo As String = sender.name

        ' The date editor sets its own title and returns. The combo falls through to the title set
        ' after the Select. Any other control returns with the title unchanged.
        Select Case NomeControllo
            Case "MtxtDataIniziale"
                Me.Text = "Indicare la data corrente"
                Exit Sub
            Case "CmbPosizioneEconomica"
            Case Else
                Exit Sub
        End Select
        Me.Text = "Indicare la posizione economica"
    End Sub
    Private Sub TxtTesto_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtImportoPosizione.KeyPress
        ' Keys are filtered only while the textbox has focus.
        If sender.focused = False Then Exit Sub
        'solo un numero
        Dim CodiceAscii As Int16 = Asc(e.KeyChar)
        ' A key equal to SepC is turned into Sep, so it passes the test below and is entered as
        ' Sep.
        If CodiceAscii = SepC Then CodiceAscii = Sep
        ' Codes below 47 are rejected except 24, backspace (8), '-' (45), '+' (43), '*' (42) and
        ' Sep. Codes 47 to 57 ('/' and the digits) pass, and anything above 57 is rejected. For
        ' example, 'a' (97) becomes 0.
        If CodiceAscii < 47 And CodiceAscii <> 24 And CodiceAscii <> 8 And CodiceAscii <> 45 And CodiceAscii <> Sep And CodiceAscii <> 43 And CodiceAscii <> 42 Then
            CodiceAscii = 0
        ElseIf CodiceAscii > 57 Then
            CodiceAscii = 0 ' è una lettera dell'alfabeto
        End If
        ' Every rejected key is written back as character code 0.
        e.KeyChar = Chr(CodiceAscii)


    End Sub
    Private Sub Tasto_Down(sender As Object, e As KeyEventArgs) Handles CmbPosizioneEconomica.KeyDown, TxtImportoPosizione.KeyDown, MtxtDataIniziale.KeyDown
        Dim NomeControllo As String = sender.name
        Dim TestoControllo As String = sender.text
        Dim AppoggioStampa As String = ""

        Select Case e.KeyValue
            ' 13 is the Enter key.
            Case 13
                ' Plain Enter moves forward: date to combo, amount to date, and any other control
                ' to the next in tab order. SuppressKeyPress keeps the Enter key from reaching the
                ' control.
                If Not e.Control Then
                    e.SuppressKeyPress = True
                    If NomeControllo = "MtxtDataIniziale" Then
                        CmbPosizioneEconomica.Focus()
                    ElseIf NomeControllo = "TxtImportoPosizione" Then
                        MtxtDataIniziale.Focus()
                    Else
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                    End If

                Else
                    ' Ctrl+Enter moves backward: date to amount, and any other control to the
                    ' previous one in tab order.
                    e.SuppressKeyPress = True

                    If NomeControllo = "MtxtDataIniziale" Then
                        TxtImportoPosizione.Focus()
                    Else
                        Me.SelectNextControl(Me.ActiveControl, False, True, True, True)

                    End If
                End If

        End Select

    End Sub
    Private Sub CmdNuovo_Click(sender As Object, e As EventArgs) Handles CmdNuovo.Click
        ' Refuses a second AddNew while a blank row is still pending.
        If BdsPosizione.Current.isnew = True Then
            MsgBox("Il dato è nuovo", MsgBoxStyle.Critical, "Aggiungi nuovo")
        Else
            ' Under Mono the empty row is sorted before the positions, so the list is moved onto it.
            BdsPosizione.Position = BdsPosizione.IndexOf(BdsPosizione.AddNew())
            ' Focus goes to the date first, which starts the Enter chain date, combo, next
            ' control.
            MtxtDataIniziale.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Spreads each listed position's amount onto the employee's service rows that start after it.
    ''' A 120 position stops at the start of the 121 position found by Find. A 121 position runs to
    ''' the far-future date. The changes stay in memory until the next save.
    ''' </summary>
    Private Sub CmdAggiorna_Click(sender As Object, e As EventArgs) Handles CmdAggiorna.Click
        Dim _CodiceDipende = DatiAnagrafe.CodiceDipende
        Dim RigaFiltro As DataRowView
        For Each RigaFiltro In BdsPosizione
            ' The pending blank row is skipped.
            If RigaFiltro.IsNew Then Continue For ' the empty row of "Nuovo" has nothing to spread
            Dim DataInizio As Date = RigaFiltro.Item("DataInizio")
            Dim Importo As Decimal = RigaFiltro.Item("ImportoAdPersonam")
            Dim CodiceMot As Integer = RigaFiltro.Item("CodiceMotivazione")
            ' Far-future date used as an open end for the range.
            Dim DataFine As Date = DateSerial(3000, 1, 1)
            If CodiceMot = 120 Then
                ' Find returns the list index of the first row with code 121, or -1 when there is
                ' none.
                Dim Indice As Integer = BdsPosizione.Find("CodiceMotivazione", 121)
                If Indice > 0 Then DataFine = BdsPosizione(Indice).Item("DataInizio")
                ' la data di fine è quella della seconda posizione che qua non mi frega
                CambiaImportoAdPersonam(_CodiceDipende, DataInizio, DataFine, Importo)
            ElseIf CodiceMot = 121 Then
                CambiaImportoAdPersonam(_CodiceDipende, DataInizio, DataFine, Importo)
            End If
        Next

    End Sub
    ''' <summary>
    ''' Touches rows strictly after _datainizio and strictly before _DataFine. A null or 0 amount
    ''' becomes _Importo, a positive amount is increased by it (50 plus 30 gives 80), and a negative
    ''' amount is left unchanged. The dates are written as M/dd/yyyy with the invariant culture
    ''' inside #...#, so the expression reads them the same whatever the locale.
    ''' </summary>
    Private Sub CambiaImportoAdPersonam(ByVal _CodiceDipende As String, ByVal _datainizio As Date, ByVal _DataFine As Date, ByVal _Importo As Decimal)
        Dim Filtro As String = "codicelavoratore like '" & _CodiceDipende & "' and DataInizio > #" & _datainizio.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and DataInizio < #" & _DataFine.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        Dim Ordinamento As String = "DataInizio ASC"
        ' dato che data inizio è 30 giorni prima dell'effettivo cambiamento, bisogna allungare l'arco temporale
        Dim TabellaRuolo() As DataRow
        ' Select searches the whole table rather than BdsPosizione's filtered list, so rows of
        ' every motivation code for the employee are changed.
        TabellaRuolo = DsArcPensDip.ServiziRuolo.Select(Filtro, Ordinamento)
        Dim Riga As DataRow
        For Each Riga In TabellaRuolo
            ' DBNull is tested first so that the numeric comparisons below never see a null.
            If IsDBNull((Riga("ImportoAdPersonam"))) Then
                Riga("ImportoAdPersonam") = _Importo
            ElseIf Riga("ImportoAdPersonam") = 0 Then
                Riga("ImportoAdPersonam") = _Importo
            ElseIf Riga("ImportoAdPersonam") > 0 Then
                Dim Appoggio As Decimal = Riga("ImportoAdPersonam")
                Riga("ImportoAdPersonam") = Appoggio + _Importo
            Else  'a sto punto manca solo il decremento
            End If
        Next
    End Sub
    Private Sub CmdSalva_Click(sender As Object, e As EventArgs) Handles CmdSalva.Click

        Try

            ' Under Mono the position and amount shown may never reach the row: they are written here.
            If IsDBNull(BdsPosizione.Current.Item("CodiceMotivazione")) AndAlso CmbPosizioneEconomica.SelectedIndex >= 0 Then BdsPosizione.Current.Item("CodiceMotivazione") = CmbPosizioneEconomica.SelectedValue
            ' Val of the ToString of DBNull gives 0, so an amount typed in the textbox is copied
            ' to an empty row whenever it is numeric.
            If Val(BdsPosizione.Current.Item("ImportoAdPersonam").ToString) = 0 AndAlso IsNumeric(TxtImportoPosizione.Text) Then BdsPosizione.Current.Item("ImportoAdPersonam") = CDec(TxtImportoPosizione.Text)
            ' The required fields are checked in order: code, date, amount. The first missing one
            ' stops the save.
            If IsDBNull(BdsPosizione.Current.Item("CodiceMotivazione")) Then
                MsgBox("E' necessario il tipo di posizione economica", MsgBoxStyle.Critical, "Attenzione")
                Exit Sub
            End If
            If IsDBNull(BdsPosizione.Current.Item("DataInizio")) Then
                MsgBox("E' necessario fornire la data iniziale del periodo", MsgBoxStyle.Critical, "Attenzione")
                Exit Sub
            End If
            If IsDBNull(BdsPosizione.Current.Item("ImportoAdPersonam")) Then
                MsgBox("E' necessario fornire l'importo della posizione economica", MsgBoxStyle.Critical, "Attenzione")
                Exit Sub
            End If
            ' Only the codes 120 and 121 are accepted.
            If (BdsPosizione.Current.Item("CodiceMotivazione") < 120 Or BdsPosizione.Current.Item("CodiceMotivazione") > 121) Then
                MsgBox("La posizione economica sembra errata", MsgBoxStyle.Critical, "Attenzione")
                Exit Sub
            End If

            ' A zero or negative amount is rejected.
            If BdsPosizione.Current.Item("ImportoAdPersonam") <= 0 Then
                MsgBox("L'importo della posizione economica deve essere maggiore di 0", MsgBoxStyle.Critical, "Attenzione")
                Exit Sub
            End If
            ' The date must fall strictly after DataImmissioneGiuridica; an equal date is
            ' rejected.
            If BdsPosizione.Current.item("DataInizio") <= DatiAnagrafe.DataImmissioneGiuridica Then
                MsgBox("La data sembra errata,  è precedente all'immissione in ruolo", MsgBoxStyle.Critical, "Attenzione")
                Exit Sub
            End If
            ' Dates before 1 January 2009 are rejected.
            If BdsPosizione.Current.item("DataInizio") < DateSerial(2009, 1, 1) Then
                MsgBox("La data sembra errata, è precedente all'inizio posizione economica ", MsgBoxStyle.Critical, "Attenzione")
                Exit Sub
            End If

            Try
                Dim CodiceDATAInizio As Date = BdsPosizione.Current.item("DataInizio")
                ' DvRuolo is sorted by DataInizio, so Find matches an exact start date and returns
                ' -1 when there is none. The duplicate check applies only to a new row.
                Dim Indice As Single = DvRuolo.Find(CodiceDATAInizio)
                If Indice > 0 And BdsPosizione.Current.isnew = True Then
                    MsgBox("La data è gia presente, cambiarla (aggiungendo un giorno)", MsgBoxStyle.Critical, "Attenzione")
                    Exit Sub
                End If
            Catch ex As Exception
                MostraErrore(ex, "Salva Dati", "Salva Dati")
                Exit Sub
            End Try

            ' A new row takes the employee code and copies the other columns from the service row
            ' just before its date.
            If BdsPosizione.Current.isnew = True Then ' sono sul nuovo BISOGNA COPIARE I DATI
                ' The column count becomes the upper bound of the copy loop in CaricaRiga.
                Dim conteggio = DsArcPensDip.ServiziRuolo.Columns.Count 'CONTA LE COLONNE 
                Dim _DataInizio As Date = BdsPosizione.Current.Item("DataInizio") ' UCA DATA INIZIO RUOLO

                BdsPosizione.Current.item("CodiceLavoratore") = DatiAnagrafe.CodiceDipende 'inserisco il codice

                'Copia il record precedente


                Dim Filtro As String = "codicelavoratore like '" & DatiAnagrafe.CodiceDipende & "' and DataInizio < #" & _DataInizio.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
                Dim TabellaRuolo() As DataRow
                ' Sorting DESC puts the latest row before the new date in element 0. If no earlier
                ' row exists, indexing it throws, the outer Catch reports the error and nothing is
                ' saved.
                TabellaRuolo = DsArcPensDip.ServiziRuolo.Select(Filtro, "DataInizio DESC")
                Dim RigaVecchia As DataRow = TabellaRuolo(0)
                Dim RigaNuova As DataRowView = BdsPosizione.Current
                CaricaRiga(RigaVecchia, RigaNuova, conteggio)

            End If
            Try
                ' Memorizza handles its own errors, so AggiornaCarriera runs even when the update
                ' failed.
                Memorizza()
                AggiornaCarriera()
            Catch ex As Exception
                MostraErrore(ex, "Memorizza dati", "Salva")
            End Try
            GrdPosizioni.Refresh()
        Catch ex As Exception
            MostraErrore(ex, "Salva Dato", "salva")
        End Try

        ' Reached after a save attempt or a caught error, but not after any of the validation Exit
        ' Sub lines above.
        MtxtDataIniziale.Focus()
        CmdNuovo.Enabled = True
        CmdElimina.Enabled = True
    End Sub
    Private Sub CmdElimina_Click(sender As Object, e As EventArgs) Handles CmdElimina.Click

        ' Clicks raised while the button lacks focus are ignored.
        If sender.focused = False Then
            Exit Sub
        End If
        Dim testo As String = "Elimino il record corrente. Impossibile annullare.   Continuo?"

        Dim Titolo As String = "Attenzione"

        Dim stile1 As Integer = MsgBoxStyle.YesNo

        Dim Ris As Integer = MsgBox(testo, stile1, Titolo)
        ' 7 is MsgBoxResult.No.
        If Ris = 7 Then Exit Sub

        Dim COdiceMot As Integer
        Dim Datainiziale As Date
        Dim datafinale As Date

        Dim Importo As Decimal
        ' The values are read by grid column position: 0 is the code, 1 the start date and 4 the
        ' amount.
        COdiceMot = GrdPosizioni.CurrentRow.Cells(0).Value
        Datainiziale = GrdPosizioni.CurrentRow.Cells(1).Value.ToString
        Importo = GrdPosizioni.CurrentRow.Cells(4).Value
        datafinale = #1/1/3000#
        ' For a 120 position, the range ends where the 121 position starts, if one is found.
        If COdiceMot = 120 Then ' c'è anche il secondo
            Dim Indice As Integer = BdsPosizione.Find("CodiceMotivazione", 121)
            If Indice > 0 Then datafinale = BdsPosizione(Indice).Item("DataInizio")
        End If

        Try
            Try  ' devo cambiare l'importo dalla data inizio alla fine della posizione
                ' The amount is negated so AggiornaImporti subtracts it from rows between the
                ' start date (inclusive) and the end date (exclusive), with a floor of 0. For
                ' example, 50 minus 80 gives 0.
                AggiornaImporti(DatiAnagrafe.CodiceDipende, Datainiziale, datafinale, -Importo)
                ' The row is removed before Update, so a single Update sends both the deletion and
                ' the amount changes.
                BdsPosizione.RemoveCurrent()

                CnPensDip.Open()
                DaServiziRuolo.Update(DsArcPensDip, "ServiziRuolo")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
            End Try

        Finally
            ' Runs even when Open or Update throws.
            CnPensDip.Close()

        End Try
        AggiornaCarriera()

        ' An empty list gets a blank row again so that a new entry can start right away.
        If BdsPosizione.Count = 0 Then
            BdsPosizione.AddNew()
        Else
            BdsPosizione.MoveFirst()
        End If

        CmdSalva.Enabled = True
        CmdElimina.Enabled = False
        MtxtDataIniziale.Focus()
    End Sub
    ''' <summary>
    ''' Fills the name cell of the current row from the code in column 0; codes other than 120 and
    ''' 121 put "Errore:" in cell 2.
    ''' </summary>
    Private Sub GrdPosizioni_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Try
            If e.ColumnIndex = 0 Then
                If sender.currentcell.value = 120 Then
                    GrdPosizioni.CurrentRow.Cells("NomePosizione").Value = "Prima Posizione Economica"
                ElseIf sender.currentcell.value = 121 Then
                    GrdPosizioni.CurrentRow.Cells("NomePosizione").Value = "Seconda Posizione Economica"
                Else
                    GrdPosizioni.CurrentRow.Cells(2).Value = "Errore:"
                End If
            End If
        Catch ex As Exception
            MostraErrore(ex, "Validazione", "GrdCompensiMensili_CellValidated")

        End Try

    End Sub
    ''' <summary>
    ''' Constraint and null-value errors mark the row and the cell and are not rethrown. A commit
    ''' error with an exception is marked and shown as well. The context checks below then add a
    ''' message for commit, cell change, parsing or leave errors.
    ''' </summary>
    Private Sub GrdPosizioni_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles GrdPosizioni.DataError
        ' si tratta di errori generici
        If TypeOf e.Exception Is ConstraintException Then
            Dim view As DataGridView = CType(sender, DataGridView)
            view.Rows(e.RowIndex).ErrorText = "Errore: "
            view.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "Errore: "
            e.ThrowException = False
        ElseIf TypeOf e.Exception Is NoNullAllowedException Then
            Dim view As DataGridView = CType(sender, DataGridView)
            view.Rows(e.RowIndex).ErrorText = "Errore: "
            view.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "Errore: "
            e.ThrowException = False
        ElseIf (e.Exception IsNot Nothing) AndAlso
    (e.Context = DataGridViewDataErrorContexts.Commit) Then
            Dim view As DataGridView = CType(sender, DataGridView)
            view.Rows(e.RowIndex).ErrorText = "Errore:"
            view.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "Errore: "
            MessageBox.Show("Errore nell'inserimnto nel dataset 01")


        End If
        ' Se qualcosa non va lo vedo qua
        If e.Context = DataGridViewDataErrorContexts.Commit Then
            MessageBox.Show("Errore nell'inserimento nel dataset 02")
        End If
        If e.Context = DataGridViewDataErrorContexts.CurrentCellChange Then
            MessageBox.Show("Valore cella cambiato")
        End If
        If e.Context = DataGridViewDataErrorContexts.Parsing Then
            MessageBox.Show("Errore nel trasformare dato")
        End If
        If e.Context = DataGridViewDataErrorContexts.LeaveControl Then
            MessageBox.Show("Errore nel lasciare il controllo")
        End If
        ' A commit error that has an exception is skipped here. Otherwise the editing text of the
        ' listed columns is read; a NullReferenceException when no editor is open is swallowed.
        Try
            If e.Exception IsNot Nothing AndAlso _
    e.Context = DataGridViewDataErrorContexts.Commit Then
                ' Tralascio commit -----------------
            Else
                Select Case e.ColumnIndex
                    Case 1, 2 ' stato retributivo o quadro
                        Dim UnCambioM As String = sender.editingcontrol.text
                        MsgBox(UnCambioM, MsgBoxStyle.Critical, "dgfdgf")
                    Case 5, 6, 7, 8, 9 ' denumeratore, mensilità, importo giornaliero, stipendio mensile
                        Dim UnCambio As String = sender.editingcontrol.text
                        Dim UnCambio1 As String = 0
                    Case Else
                End Select
            End If
        Catch NoDati As NullReferenceException

        Catch x As DBConcurrencyException

            MostraErrore(x, "Griglia dati", "GrdCompensiMensili_DataError")

        Catch ex As Exception

            MostraErrore(ex, "Griglia dati", "GrdCompensiMensili_DataError")
        End Try

    End Sub
    ''' <summary>
    ''' Moves BdsPosizione to the first row whose code matches the selected grid row, but only when
    ''' the grid has focus. CancelEdit drops any pending edit before the move.
    ''' </summary>
    Private Sub GrdPosizioni_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs)

        Try

            If GrdPosizioni.Focused = False Then
                Exit Sub

            End If
            ' strada del codice dipendente
            Dim CodiceMotivazione As Integer = BdsPosizione.Find("CodiceMotivazione", GrdPosizioni.CurrentRow.Cells(0).Value)
            ' Find returns -1 when no row has that code.
            If CodiceMotivazione < 0 Then

                MsgBox("Errore nei dati - Codice non trovato ", MsgBoxStyle.Critical, "Attenzione")
                Exit Sub
            Else
                BdsPosizione.CancelEdit()
                BdsPosizione.Position = CodiceMotivazione
            End If

        Catch ex As Exception
            MostraErrore(ex, 0, "Carica Form")

        End Try
    End Sub
    ''' <summary>
    ''' Delete is enabled only when the grid has rows. New is always enabled.
    ''' </summary>
    Private Sub GrdPosizioni_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles GrdPosizioni.GotFocus
        ' Se la tabella è vuota non permette cancellazione
        If GrdPosizioni.Rows.Count > 0 Then
            CmdElimina.Enabled = True
        Else
            CmdElimina.Enabled = False
        End If
        CmdNuovo.Enabled = True
    End Sub
    ''' <summary>
    ''' EndEdit pushes the bound editors into the table row, then the adapter writes every pending
    ''' ServiziRuolo change. On a general error the current edit is cancelled and the message shown.
    ''' The connection is closed in every case.
    ''' </summary>
    Private Sub Memorizza()
        Try
            Dim Index As Integer = BdsPosizione.Position
            BdsPosizione.EndEdit()
            Dim Index1 As Integer = BdsPosizione.Position

            CnPensDip.Open()
            DaServiziRuolo.Update(DsArcPensDip, "ServiziRuolo")


        Catch e1 As DuplicateNameException
            MostraErrore(e1, "", "")
        Catch ex As Exception
            BdsPosizione.CancelEdit()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            CnPensDip.Close()
        End Try


    End Sub
    ''' <summary>
    ''' Copies columns by position, starting at 3 and stopping before NumeroColonne, and skips 13.
    ''' With 16 columns it copies 3 to 12, then 14 and 15. The Do loop always copies column 3, even
    ''' when NumeroColonne is 3 or less.
    ''' </summary>
    Private Sub CaricaRiga(ByVal RigaVecchia As DataRow, ByRef RigaNuova As DataRowView, ByVal NumeroColonne As Integer)
        ' Attenzione colonna 13 è codice dipendente
        Dim Indice As Integer = 3 ' CA prime tre colonne non copiabili
        Do
            RigaNuova(Indice) = RigaVecchia(Indice)
            Indice += 1
            If Indice = 13 Then Indice += 1 ' c'è un salto            
        Loop While Indice < NumeroColonne
    End Sub
    ''' <summary>
    ''' Builds the code and name columns the combo binds to. The code type must match ServiziRuolo's
    ''' CodiceMotivazione for SelectedValue to match.
    ''' </summary>
    Private Sub CreaTabella()
        Try
            TabellaPosizioni = New DataTable
            Dim Colonne As DataColumnCollection = TabellaPosizioni.Columns

            Dim ColonnaCodice As New DataColumn
            Dim ColonnaNome As New DataColumn
            With ColonnaCodice
                .DataType = System.Type.GetType("System.Int32") ' like ServiziRuolo's CodiceMotivazione, or the combo shows no saved position
                .ColumnName = "CodiceMotivazione"
                .ReadOnly = False
                .Unique = False
            End With
            Colonne.Add(ColonnaCodice)
            With ColonnaNome
                .DataType = System.Type.GetType("System.String")
                .ColumnName = "Posizione"
                .MaxLength = 50
                .ReadOnly = False
                .Unique = False
            End With
            Colonne.Add(ColonnaNome)

        Catch ex As Exception
            MostraErrore(ex, "Creazione tabella")
        End Try
    End Sub
    ''' <summary>
    ''' Adds the only two selectable positions, 120 and 121.
    ''' </summary>
    Private Sub CaricaDatiTabella()
        Try
            Dim Riga As DataRow = TabellaPosizioni.NewRow
            Riga("CodiceMotivazione") = 120
            Riga("Posizione") = "Prima Posizione"
            TabellaPosizioni.Rows.Add(Riga)
            Dim Riga1 As DataRow = TabellaPosizioni.NewRow
            ' Column lookup by name ignores case, so this spelling still finds CodiceMotivazione.
            Riga1("CodiceMOtivazione") = 121
            Riga1("Posizione") = "Seconda Posizione"
            TabellaPosizioni.Rows.Add(Riga1)
        Catch ex As Exception
            MostraErrore(ex, "Carica dati in tabella")

        End Try
    End Sub
    ''' <summary>
    ''' Unlike CambiaImportoAdPersonam, the start date is inclusive and every row simply gets
    ''' _Importo added. A null amount fails the conversion and counts as 0. A negative total is
    ''' stored as 0. For example, an amount of 40 with -25 gives 15.
    ''' </summary>
    Private Sub AggiornaImporti(ByVal _CodiceDipende As String, ByVal _DataInizio As Date, ByVal _DataFine As Date, ByVal _Importo As Decimal)
        Dim Filtro As String = "codicelavoratore like '" & _CodiceDipende & "' and DataInizio >= #" & _DataInizio.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and DataInizio < #" & _DataFine.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        Dim Ordinamento As String = "DataInizio ASC"
        Dim TabellaRuolo() As DataRow
        ' Searches the whole ServiziRuolo table for the employee, not only the 120 and 121 rows.
        TabellaRuolo = DsArcPensDip.ServiziRuolo.Select(Filtro, Ordinamento)
        For Each Riga As DataRow In TabellaRuolo
            Dim Appoggio As Decimal = 0
            Try
                Appoggio = Riga("ImportoAdPersonam")
            Catch ex As Exception
            End Try
            Appoggio += _Importo
            If Appoggio < 0 Then
                Riga("ImportoAdPersonam") = 0
            Else
                Riga("ImportoAdPersonam") = Appoggio

            End If

        Next
    End Sub
    Private Sub BdsRuolo_PositionChanged(sender As Object, e As EventArgs) Handles BdsPosizione.PositionChanged
        ' Under Mono, Current throws while the position is still outside the list being bound.
        If BdsPosizione.Position >= 0 AndAlso BdsPosizione.Position < BdsPosizione.Count AndAlso BdsPosizione.Current.ISNEW = False Then
        End If
    End Sub
    ''' <summary>
    ''' Writes the position name into NomePosizione of each bound row according to its code; any
    ''' other code gets "Errore:". Errors are reported through MostraErrore.
    ''' </summary>
    Private Sub AggiornaGRDPosizioneEconomica()
        Try
            For Each row As DataGridViewRow In GrdPosizioni.Rows
                If row.DataBoundItem("CodiceMotivazione") = 120 Then
                    row.DataBoundItem("NomePosizione").Value = "Prima Posizione Economica"
                ElseIf row.DataBoundItem("CodiceMotivazione") = 121 Then
                    row.DataBoundItem("NomePosizione") = "Seconda Posizione Economica"
                Else
                    row.DataBoundItem("NomePosizione") = "Errore:"
                End If
            Next
        Catch ex As Exception
            MostraErrore(ex, "Validazione", "Aggiorna Posizioi economica")

        End Try


    End Sub

End Class
