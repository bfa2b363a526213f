Imports System.Drawing.Printing
Imports System.Data.OleDb
''' <summary>
''' Edits one employee's monthly amounts through DvCompensiMensiliTotali and shows the yearly sums
''' from C_Emolumenti. CnPensDip and DsArcPensDip are shared, and each save opens the connection
''' around one Update and closes it in Finally.
''' </summary>
Public Class FrmEmolumenti
    Private DvCompensiMensiliTotali As New DataView
    Private DvCompensiMensiliAnno As New DataView
    Private DvMesiStipendio As New DataView
    Private BdsCompensiMensiliTotali As New BindingSource
    Private C_Emolumenti As New ClsEmolumenti
    ''' <summary>
    ''' This is set in Load from DatiAnagrafe, and stays empty until then.
    ''' </summary>
    Private CodiceDipendeEmol As String = ""

    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        Me.Close()
    End Sub
    Public Sub New()
        ' Chiamata richiesta da Progettazione novità.
        InitializeComponent()
        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        Try
            ' The list built here uses DatiAnagrafe as it is at construction, and Load rebuilds it
            ' with the current data.
            CreaDataset()
            InizializzaBinding()
            CaricaInListaAnno()
        Catch ex As Exception

            MostraErrore(ex, "Inzializza Form", "")
        End Try

    End Sub
    Public Sub CreaDataset()
        ' ----------------------------Istruzioni.SQL CMD ADO.net-------------------------------------
        Dim sqlstr As String
        sqlstr = "Select * from TipoValuta"
        ' ------------------------------------Istruzioni .NET---------------------------------------
        Try
            Dim CmdSoloPensErr As New System.Data.OleDb.OleDbCommand(sqlstr, CnPensDip)

            Dim DaSoloPensErr As New OleDbDataAdapter
            DaSoloPensErr.SelectCommand = CmdSoloPensErr

            CnPensDip.Open()
            ' Fill merges rows into the shared DsArcPensDip by primary key when TipoValuta has
            ' one, and appends them otherwise.
            DaSoloPensErr.Fill(DsArcPensDip, "TipoValuta")
        Catch ex As Exception
            MostraErrore(ex, "Attenzione", "")
        Finally
            ' Closing a connection that never opened does nothing, so this also runs when Open
            ' fails.
            CnPensDip.Close()
        End Try

    End Sub
    Public Sub InizializzaBinding()
        Try
            '------------------------ Inseriamo il binding per CompensiMEnsiliTotali---------------------
            DvCompensiMensiliTotali.Table = DsArcPensDip.Tables("CompensiMensiliTotali")
            ' DataView sort column names are not case-sensitive. This order by employee, year and
            ' month is the order of the grid and of the printout.
            DvCompensiMensiliTotali.Sort = "Codicelavoratore, Anno, numeroMese ASC"
            BdsCompensiMensiliTotali.DataSource = DvCompensiMensiliTotali
            BdnCompensiMensili.BindingSource = BdsCompensiMensiliTotali

            '-----------------Prepariamo la colonna per i nomi dei Mesi ------------------
            Dim CmCombo As New DataGridViewComboBoxColumn
            CmCombo.CellTemplate = New CellaMese

            ' The combo shows NomeMese from DatiMesi but stores NumeroMese in the row, the same
            ' field the hidden NumeroMese text column is bound to.
            CmCombo.DataSource = DsArcPensDip.Tables("DatiMesi")
            CmCombo.DataPropertyName = "NumeroMese"
            CmCombo.Name = "NomeMese"
            CmCombo.DisplayMember = "NomeMese"
            CmCombo.ValueMember = "NumeroMese"
            ' Inserting at 2 shifts every designer column from NumeroMese on by one. The fixed
            ' indices in CellValidated, DataError, KeyDown and EditingControlShowing count this
            ' combo. ColumnIndex follows the Columns collection, so a user reordering columns does
            ' not change them.
            GrdCompensiMensili.Columns.Insert(2, CmCombo)
            ' ------------------------Larghezze iniziali delle colonne------------------------

            GrdCompensiMensili.Columns(2).Width = 100
            ' -------------------------Impopstazioni di visualizzazione----------------------
            GrdCompensiMensili.AutoGenerateColumns = False
            ' AutoGenerateColumns is turned off just before the source is assigned, so binding
            ' adds no columns beyond the designer ones and the combo.
            GrdCompensiMensili.DataSource = BdsCompensiMensiliTotali
            GrdCompensiMensili.ShowCellErrors = True
            ' OwnerDrawFixed hands all painting to LstAnniNecessari_DrawItem. ItemHeight 19
            ' replaces the designer's 16.
            LstAnniNecessari.DrawMode = DrawMode.OwnerDrawFixed
            LstAnniNecessari.ItemHeight = 19

            '----------------------Binding per Anni disponibili e per la lista--------------------
            BdnAnniInseriti.ComboBox.DataSource = C_Emolumenti.TabAnniConEmolumentiForniti
            ' SelectedItem is then a DataRowView, which AggiornaFiltro reads by column name.
            BdnAnniInseriti.ComboBox.DisplayMember = "Anno"
            BdnAnniInseriti.ComboBox.ValueMember = "Anno"

            '----------------------Binding per la griglia dei dati Mensili----------------------
            C_Emolumenti.TabCompensiMensiliTotali = DsArcPensDip.CompensiMensiliTotali
            FrmVaria.GrdDiversi.DataSource = C_Emolumenti.TabEmolumentiMensili
            GrdCompensiAnnuali.AutoGenerateColumns = False
            GrdCompensiAnnuali.DataSource = C_Emolumenti.TabEmolumentiSommaAnno
            ' This is attached here rather than with Handles, so InizializzaBinding must run only
            ' once per form or the handler fires twice.
            AddHandler GrdCompensiMensili.EditingControlShowing, AddressOf GrdCompensiMensili_EditingControlShowing
            AddHandler DvCompensiMensiliTotali.ListChanged, AddressOf DvCompensiMensiliTotali_ListChanged
        Catch ex As Exception
            MostraErrore(ex, "Apre Form Emolumenti", "InizializzaBinding")
        End Try
    End Sub

    ''' <summary>
    ''' The month combo's cell. Mono's DataGridViewComboBoxCell parses the month's name shown as the
    ''' number itself ("Marzo is not a valid value for Int32") and raises no CellParsing, so only the
    ''' starting month 1 was ever stored: the name is looked up in the combo's list here.
    ''' </summary>
    Private Class CellaMese
        Inherits DataGridViewComboBoxCell
        Public Overrides Function ParseFormattedValue(formattedValue As Object, cellStyle As DataGridViewCellStyle,
                                                      formattedValueTypeConverter As System.ComponentModel.TypeConverter,
                                                      valueTypeConverter As System.ComponentModel.TypeConverter) As Object
            Return CType(DataSource, DataTable).Select(DisplayMember & " = '" & formattedValue & "'")(0)(ValueMember)
        End Function
    End Class

    Private Sub FrmStipendiAnno_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '' -----------------------------Memorizza il codice dipende,salva la data di pensione
        CodiceDipendeEmol = DatiAnagrafe.CodiceDipende
        ' EtiDataPensione is written again below when the date passes the check.
        EtiDataPensione.Text = DatiAnagrafe.DataPensione.ToShortDateString
        ' ---------------------------Controlla memorizzazione codice
        If Not ControllaMemorizzazioneCodice(CodiceDipendeEmol) Then
            '----------------------- se non c'è lo salva
            SalvaDipende(CodiceDipendeEmol, "", 0)
        End If
        '---------------------------controlla e visualizza le date e tipo pensione
        If IsDate(DatiAnagrafe.DataPensione) And DatiAnagrafe.DataPensione > DataErrata Then
            EtiDataPensione.Text = DatiAnagrafe.DataPensione
        Else
            MsgBox("La data di pensione sembra errata", MsgBoxStyle.Critical, "Attenzione")
            ' Close does not leave this method, so Exit Sub skips the remaining steps below.
            Me.Close()
            Exit Sub
        End If

        ' A bad entry date only warns, and the form stays open.
        If (DatiAnagrafe.DataImmissioneEconomica > DataErrata) Then
            EtiDataImmissioneEconomica.Text = DatiAnagrafe.DataImmissioneEconomica
        Else
            MsgBox("La data di immissione in ruolo sembra errata", MsgBoxStyle.Critical, "Attenzione")

        End If
        EtiTipoCalcoloPensione.Text = DatiAnagrafe.NomeTipoCalcoloPensione
        ' The employee code and cessation date are set on C_Emolumenti before AggiornaTabelle is
        ' called.
        C_Emolumenti.CodiceDipendeEmol = CodiceDipendeEmol
        C_Emolumenti.DataCessazioneLavoro = DatiAnagrafe.DataCessazioneLavoro
        '------------------------ crea la tabella con i valori suddivisi annualizzati
        C_Emolumenti.AggiornaTabelle()
        '------------------------- Aggiuorna danni forniti
        CaricaInListaAnno()
        ' CaricaInListaAnno rebuilds the year list first, because AggiornalistaAnno only looks up
        ' years already in it.
        AggiornalistaAnno()

        ' LIKE without wildcards acts as equality. The code sits between single quotes, so it must
        ' not contain an apostrophe. The filter keeps other employees' rows in the shared dataset
        ' out of the grid.
        DvCompensiMensiliTotali.RowFilter = "Codicelavoratore like '" & CodiceDipendeEmol & "'"
        BdnEtiMessaggio.Text = "Pronto"
    End Sub

    Private Sub FrmEmolumenti_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Verifica se i dadti sono cambiati  relativamente a DvCompensiMensiliTotali
        Dim DtCambiamenti As DataTable
        ' GetChanges returns Nothing when the table has no added, modified or deleted rows, so the
        ' prompt appears only when something is pending.
        DtCambiamenti = DsArcPensDip.Tables("CompensiMensiliTotali").GetChanges

        ' Se i dati sono cambiati
        If DtCambiamenti IsNot Nothing Then
            Dim Msg As String = "I dati sono cambiati. Li salvo?"
            Dim Title As String = "Attenzione"
            Dim Style As Integer = MsgBoxStyle.YesNo
            Dim Response As Integer
            Response = MsgBox(Msg, Style, Title)

            ' vbYes has the same value as MsgBoxResult.Yes.
            If Response = vbYes Then
                Try
                    CnPensDip.Open()
                    DaCompensiMensiliTotali.Update(DsArcPensDip, "CompensiMensiliTotali")

                    ' If Update throws, AcceptChanges is skipped and the changes stay pending in
                    ' the shared dataset.
                    DvCompensiMensiliTotali.Table.AcceptChanges()
                Catch Exs As DuplicateNameException

                Catch ex As Exception
                    MostraErrore(ex, "", "")
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
                Finally

                    CnPensDip.Close()

                End Try
            End If
        End If

    End Sub
    Private Sub GrdCompensiMensili_CellValidated(sender As Object, e As DataGridViewCellEventArgs) Handles GrdCompensiMensili.CellValidated

        Try
            ' Column 1 is Anno. The late-bound calls on sender need Option Strict Off.
            If e.ColumnIndex = 1 And Not IsDBNull(sender.currentcell.value) Then

                ' aggiorniamo le Colonne dei totali anche se RowValidated non viene eseguito per cui non si ottine il 
                ' rimepimento delle colonne  automatiche.
                ' -----------------------------Valuta ----------------
                If sender.currentcell.value > 2001 Then
                    GrdCompensiMensili.CurrentRow.Cells("CodiceValuta").Value = "Eu"
                    ' -------------------------- Formato delle colonne---- SOLO PER QUELLE EDITABILI
                    GrdCompensiMensili.CurrentRow.Cells(4).Style.Format = "N2"
                Else
                    GrdCompensiMensili.CurrentRow.Cells("CodiceValuta").Value = "Li"
                    GrdCompensiMensili.CurrentRow.Cells(4).Style.Format = "N0"
                End If
            End If

        Catch ex As Exception
            MostraErrore(ex, "Validazione", "GrdCompensiMensili_CellValidated")
        End Try

    End Sub
    ' Mono's grid writes the year (1) or month (2) straight into a saved row, and one that moved the
    ' row in the sorted view had the grid rebuild its rows while it was still ending the edit and
    ' moving to the cell clicked: the grid now hears of it once it is done. A new row moves only
    ' when it is left.
    Private Sub GrdCompensiMensili_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles GrdCompensiMensili.CellValidating
        If e.ColumnIndex > 2 OrElse DvCompensiMensiliTotali(e.RowIndex).IsNew Then Exit Sub
        BdsCompensiMensiliTotali.RaiseListChangedEvents = False
        BeginInvoke(New MethodInvoker(AddressOf RiordinaGriglia))
    End Sub
    ' A month refused by the table's key leaves its editor open: rebuilding would commit it again.
    Private Sub RiordinaGriglia()
        BdsCompensiMensiliTotali.RaiseListChangedEvents = True
        If Not GrdCompensiMensili.IsCurrentCellInEditMode Then BdsCompensiMensiliTotali.ResetBindings(False)
    End Sub
    Private Sub GrdCompensiMensili_RowValidated(sender As Object, e As DataGridViewCellEventArgs) Handles GrdCompensiMensili.RowValidated
        Try
            If GrdCompensiMensili.Focused = False Then Exit Sub
        Catch ex As Exception
            MostraErrore(ex, "Validazione", "GrdCompensiMensili_RowValidated")
        End Try

    End Sub

    Private Sub GrdCompensiMensili_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles GrdCompensiMensili.DataError
        ' Constraint and null violations mark both the row and the cell and suppress the
        ' exception. The If blocks below are independent, so one error can raise several message
        ' boxes.
        If TypeOf e.Exception Is ConstraintException Then
            Dim view As DataGridView = CType(sender, DataGridView)
            view.Rows(e.RowIndex).ErrorText = "Errore: "
            view.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "Errore: "
            e.ThrowException = False
        ElseIf TypeOf e.Exception Is NoNullAllowedException Then

            Dim view As DataGridView = CType(sender, DataGridView)
            view.Rows(e.RowIndex).ErrorText = "Errore: "
            view.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "Errore: "
            BdnEtiMessaggio.Text = e.Exception.Message
            e.ThrowException = False
        ElseIf (e.Exception IsNot Nothing) AndAlso (e.Context = DataGridViewDataErrorContexts.Commit) Then
            Dim view As DataGridView = CType(sender, DataGridView)

            view.Rows(e.RowIndex).ErrorText = "Errore:"
            view.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "Errore: "
            MessageBox.Show("Errore nell'inserimnto nel dataset 01")

        End If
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
        Try
            ' problemi solo se diverso da commit ???
            ' l'importo crea dei problemi perché viene mostrato il formato evitando così la possibilità dell'importo specifico
            If (e.Exception IsNot Nothing) AndAlso (e.Context = DataGridViewDataErrorContexts.Commit) Then
            Else
                ' This is reached for every context except a Commit carrying an exception. With
                ' the combo at 2, indices 5 to 9 are CodiceValuta, Stipendio, IIS, AltriCompensi02
                ' and CompensiAccessori. When no cell is being edited, EditingControl is Nothing
                ' and the NullReferenceException goes to the empty Catch.
                Select Case e.ColumnIndex
                    Case 1, 2
                        Dim PrimoValore As String
                        PrimoValore = sender.editingcontrol.text
                        MsgBox(PrimoValore, MsgBoxStyle.Critical, "dgfdgf")
                    Case 5, 6, 7, 8, 9
                        Dim PrimoValore As String
                        Dim Secondo As String = 0
                        PrimoValore = sender.editingcontrol.text
                        ' The evaluated result is written back into the editor text, so "100*12"
                        ' becomes "1200". The cell value is not committed here.
                        If ImportoCalcolato(PrimoValore, Secondo) Then sender.editingcontrol.text = Secondo
                End Select
            End If
        Catch exn As NullReferenceException

        Catch ex As DBConcurrencyException
            MostraErrore(ex, "Griglia dati", "GrdCompensiMensili_DataError")

        Catch ex As Exception
            MostraErrore(ex, "Griglia dati", "GrdCompensiMensili_DataError")

        End Try

    End Sub
    Private Sub GrdCompensiMensili_RowsRemoved(sender As Object, e As DataGridViewRowsRemovedEventArgs)
        ' questo voleva mostrare l'aggiornamento nella listbox della griglia.
        AggiornaBdnAnniInseriti()
        AggiornaListeAnno()
    End Sub

    Private Sub GrdCompensiMensili_DefaultValuesNeeded(sender As Object, e As DataGridViewRowEventArgs) Handles GrdCompensiMensili.DefaultValuesNeeded
        ' ------------Metod0 
        Try
            With e.Row
                ' The employee code keeps the new row inside the RowFilter once it is committed.
                ' CodiceMotivazione 100 and month 1 are the starting values, and the year is left
                ' to the user.
                .Cells("CodiceLavoratore").Value = CodiceDipendeEmol
                .Cells("CodiceMotivazione").Value = 100
                .Cells("NumeroMese").Value = 1
            End With

        Catch ex As Exception

            MostraErrore(ex, "Dati Di Default", "GrdCompensiMensili_DefaultValuesNeeded")

        End Try
    End Sub

    ''' <summary>
    ''' A month added through the grid's new row or "Aggiungi nuovo" gets the starting values of
    ''' DefaultValuesNeeded here too: Mono's grid does not raise that event, and the navigator's add
    ''' never did.
    ''' </summary>
    Private Sub DvCompensiMensiliTotali_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs)
        If e.ListChangedType <> System.ComponentModel.ListChangedType.ItemAdded OrElse Not DvCompensiMensiliTotali(e.NewIndex).IsNew Then Exit Sub
        DvCompensiMensiliTotali(e.NewIndex)("CodiceLavoratore") = CodiceDipendeEmol
        DvCompensiMensiliTotali(e.NewIndex)("CodiceMotivazione") = 100
        DvCompensiMensiliTotali(e.NewIndex)("NumeroMese") = 1
        ' Mono's grid drops its new row (and its current cell) before adding the month, so the move
        ' to the month would add a second one and commit this one still without a year: the new row
        ' is put back below it first.
        If GrdCompensiMensili.CurrentCell Is Nothing AndAlso GrdCompensiMensili.NewRowIndex = e.NewIndex Then
            GrdCompensiMensili.AllowUserToAddRows = False
            GrdCompensiMensili.AllowUserToAddRows = True
        End If
        ' Mono's BindingSource.AddNew leaves the position where it was: the month typed goes to the new row.
        BdsCompensiMensiliTotali.Position = e.NewIndex
    End Sub

    Private Sub GrdStipendiMensili_SelectionChanged(sender As Object, e As EventArgs) Handles GrdCompensiMensili.SelectionChanged
        'Attiva o disattiva cmd elimina se le righe selezionte sono maggiori di zero
        If sender.focused = False Then Exit Sub
        ' With the default RowHeaderSelect mode, SelectedRows counts only rows picked by their
        ' header, so selecting a single cell leaves CmdElimina disabled.
        If GrdCompensiMensili.SelectedRows.Count > 0 Then
            CmdElimina.Enabled = True
        Else
            CmdElimina.Enabled = False
        End If
    End Sub

    Private Sub GrdCompensiMensili_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs)
        ' Index 2 is the month combo, whose editor is a ComboBox. CType to TextBox would throw
        ' there. Column 0 is read-only and never opens an editor.
        If GrdCompensiMensili.CurrentCell.ColumnIndex > 2 Or GrdCompensiMensili.CurrentCell.ColumnIndex = 1 Then
            Try
                Dim txt As TextBox = CType(e.Control, TextBox)
                If Not txt Is Nothing Then
                    RemoveHandler txt.KeyPress, AddressOf txtbox_KeyPress
                    AddHandler txt.KeyPress, AddressOf txtbox_KeyPress
                    RemoveHandler txt.KeyDown, AddressOf txtbox_KeyDown
                    AddHandler txt.KeyDown, AddressOf txtbox_KeyDown
                End If
            Catch ex As Exception
                MostraErrore(ex, "Evento Showing", "GrdCompensiMensili_EditingControlShowing")
            End Try
        End If
        ' Mono's combo editor opens on the list's shared position (the first month or the last one
        ' picked), not on the row's month, and leaving the cell stores the month shown.
        If GrdCompensiMensili.CurrentCell.ColumnIndex = 2 Then CType(e.Control, ComboBox).SelectedValue = GrdCompensiMensili.CurrentCell.Value
    End Sub


    Private Sub txtbox_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)

        ' Once SepC is mapped to Sep, the allowed keys are digits 48 to 57, '/' 47, '*' 42, '+'
        ' 43, '-' 45, backspace 8, code 24 and Sep. Anything else, and any code above 57 even if
        ' equal to Sep, becomes character 0. The operators let ImportoCalcolato evaluate input
        ' such as "120+30". A '0' typed into an empty box is dropped.
        Dim k As Short = Asc(e.KeyChar)
        If k = SepC Then k = Sep
        If (k < 47 And k <> 24 And k <> 8 And k <> 45 And k <> Sep And k <> 43 And k <> 42) Then
            k = 0
        ElseIf k > 57 Then
            k = 0
        End If
        If e.KeyChar = "0" And sender.text.Length = 0 Then k = 0
        e.KeyChar = Chr(k)

    End Sub
    Private Sub txtbox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs)
        ' ------------------- Chiave --------------------------
        Select Case e.KeyCode
            Case Keys.Enter
            Case Keys.Right
        End Select

    End Sub
    ''' <summary>
    ''' This applies the same character rule as txtbox_KeyPress to keys that reach the grid outside
    ''' the editing TextBox.
    ''' </summary>
    Private Sub GrdCompensiMensili_KeyPress(sender As Object, e As KeyPressEventArgs) Handles GrdCompensiMensili.KeyPress

        Dim k As Short = Asc(e.KeyChar)
        If k = SepC Then k = Sep
        If (k < 47 And k <> 24 And k <> 8 And k <> 45 And k <> Sep And k <> 43 And k <> 42) Then
            k = 0
        ElseIf k > 57 Then
            k = 0
        End If
        If e.KeyChar = "0" And sender.text.Length = 0 Then k = 0
        e.KeyChar = Chr(k)

    End Sub

    Private Sub GrdCompensiMensili_Down(sender As Object, e As KeyEventArgs) Handles GrdCompensiMensili.KeyDown
        Dim i, j As Integer
        Dim F As Decimal

        If e.Control Then
            If UCase(e.KeyValue) = "Q" Then

            End If
        End If
        Select Case e.KeyValue
            Case Keys.Q

                If e.Control Then


                    ' Ctrl+Q copies the cell above, in the same column, into the current cell.
                    ' Position indexes the sorted, filtered view, which is the grid's row order.
                    ' On the first row i-1 is -1, and both that and a DBNull or text above fail
                    ' inside the Try.
                    If BdsCompensiMensiliTotali.Count > 1 Then
                        i = BdsCompensiMensiliTotali.Position
                        j = GrdCompensiMensili.CurrentCell.ColumnIndex
                        Try
                            F = GrdCompensiMensili.Rows(i - 1).Cells(j).Value
                            GrdCompensiMensili.CurrentCell.Value = F
                        Catch ex As Exception
                            MostraErrore(ex, "Errore in inserimento", "")
                        End Try
                    End If
                End If
            Case Keys.Delete, Keys.Back
                Select Case GrdCompensiMensili.CurrentCell.ColumnIndex
                    ' Delete or Backspace outside edit mode clears only Stipendio, IIS,
                    ' AltriCompensi02 and CompensiAccessori (indices 6 to 9 with the combo at 2).
                    ' Other columns keep their value.
                    Case 6, 7, 8, 9
                        GrdCompensiMensili.CurrentCell.Value = DBNull.Value
                End Select
            Case Keys.Enter

        End Select

    End Sub

    Private Sub CmdSalva_Click(sender As Object, e As EventArgs) Handles CmdSalva.Click
        Try
            ' EndEdit commits the value still being typed into the row. Without it, the last edit
            ' would not reach Update. A month added and still pending is then added to the table.
            GrdCompensiMensili.EndEdit()
            BdsCompensiMensiliTotali.EndEdit()
            CnPensDip.Open()
            DaCompensiMensiliTotali.Update(DsArcPensDip, "CompensiMensiliTotali")
            ' This runs only when Update succeeds. DuplicateNameException is swallowed without a
            ' message.
            DvCompensiMensiliTotali.Table.AcceptChanges()

        Catch ExS As DuplicateNameException
            ' maggiori info 
        Catch ex As DBConcurrencyException
            Dim SqlSeleziona, Messaggio As String
            Dim OK As Short = 0
            ' The adapter's own update statement is reused, so the retry writes the same columns
            ' through the same placeholders.
            SqlSeleziona = DaCompensiMensiliTotali.UpdateCommand.CommandText
            Messaggio = ex.Message
            MsgBar(Messaggio, OK)
            ' This runs inside the Catch, before Finally closes the connection, so EffettuaUpdate
            ' finds it still open. ex.Row is the row the adapter could not update, and rows after
            ' it were not sent.
            EffettuaUpdate(ex.Row, SqlSeleziona)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            ' Finally runs after the concurrency retry in the Catch, so the connection closes only
            ' once the retry is done.
            CnPensDip.Close()

        End Try

        CmdRicalcola.Enabled = True
    End Sub
    ''' <summary>
    ''' The same sequence as CmdSalva_Click without the concurrency branch. It has no Handles
    ''' clause, so it runs only where attached with AddHandler.
    ''' </summary>
    Private Sub SalvaDopoErroreConcorrenza(sender As Object, e As EventArgs)
        Try
            GrdCompensiMensili.EndEdit()
            CnPensDip.Open()
            DaCompensiMensiliTotali.Update(DsArcPensDip, "CompensiMensiliTotali")

            DvCompensiMensiliTotali.Table.AcceptChanges()
        Catch Exs As DuplicateNameException

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            CnPensDip.Close()

        End Try

        CmdRicalcola.Enabled = True
    End Sub
    Private Sub EffettuaUpdate(Riga As DataRow, Optional ByVal Sql As String = "")

        '------------------------ PROVA UPDATE
        Dim DataKey(2) As Object, CampoOriginale As String, AnnoOriginale, MeseOriginale As Integer
        ' The key is read from the current version, in the column order the table's primary key
        ' must have for the Rows.Find after the command. Find throws when the table has no primary
        ' key.
        DataKey(0) = Riga.Item("CodiceLavoratore")
        DataKey(1) = Riga.Item("Anno")
        DataKey(2) = Riga.Item("NumeroMese")
        CampoOriginale = CType(Riga.Item("CodiceLavoratore"), String)
        AnnoOriginale = Riga.Item("Anno")
        MeseOriginale = Riga.Item("NumeroMese")
        ' ---------------------------Se il collegemmento è chiuso lo apriamo---------------
        If CnPensDip.State = ConnectionState.Closed Then CnPensDip.Open()

        '------------------------ PROVA UPDATE
        Try
            Dim CmdStipendiMensili As New OleDbCommand
            CmdStipendiMensili.CommandText = Sql
            CmdStipendiMensili.Connection = CnPensDip
            ' OleDb matches parameters by position, not by name, so these Add calls must follow
            ' the order of the placeholders in the Sql text. The names only serve the Value
            ' assignments below.
            With CmdStipendiMensili.Parameters
                .Add("@CodiceLavoratore", OleDbType.VarChar)
                .Add("@Anno", OleDbType.Integer)
                .Add("@NumeroMese", OleDbType.Integer)
                .Add("@Stipendio", OleDbType.Decimal)
                .Add("@IIS", OleDbType.Decimal)
                .Add("@AltriCompensi01", OleDbType.Decimal)
                .Add("@AltriCompensi02", OleDbType.Decimal)
                .Add("@CompensiAccessori", OleDbType.Decimal)
                .Add("@ValidoTuttoAnno", OleDbType.Boolean)
                .Add("@CodiceValuta", OleDbType.VarChar)
                .Add("@PercentualeIIS", OleDbType.Integer)
                .Add("@PercentualeAC01", OleDbType.Integer)
                .Add("@PercentualeAC02", OleDbType.Integer)
                .Add("@CodiceMotivazione", OleDbType.Integer)
                .Add("@Original_CodiceLavoratore", OleDbType.VarChar)
                .Add("@Original_Anno", OleDbType.Integer)
                .Add("@Original_NumeroMese", OleDbType.Integer)
            End With

            With CmdStipendiMensili
                .Parameters("@CodiceLavoratore").Value = Riga.Item("CodiceLavoratore")
                .Parameters("@Anno").Value = Riga.Item("Anno")
                .Parameters("@NumeroMese").Value = Riga.Item("NumeroMese")
                .Parameters("@Stipendio").Value = Riga.Item("Stipendio")
                .Parameters("@IIS").Value = Riga.Item("IIS")
                .Parameters("@AltriCompensi01").Value = Riga.Item("AltriCompensi01")
                .Parameters("@AltriCompensi02").Value = Riga.Item("AltriCompensi02")
                .Parameters("@CompensiAccessori").Value = Riga.Item("CompensiAccessori")
                .Parameters("@ValidoTuttoAnno").Value = Riga.Item("ValidoTuttoAnno")
                .Parameters("@CodiceValuta").Value = Riga.Item("CodiceValuta")
                .Parameters("@PercentualeIIS").Value = Riga.Item("PercentualeIIS")
                .Parameters("@PercentualeAC01").Value = Riga.Item("PercentualeAC01")
                .Parameters("@PercentualeAC02").Value = Riga.Item("PercentualeAC02")
                .Parameters("@CodiceMotivazione").Value = Riga.Item("CodiceMotivazione")

                ' Original values locate the row as it was before editing. A row added since the
                ' last AcceptChanges has no Original version, so reading it throws and the Catch
                ' below handles it.
                .Parameters("@Original_CodiceLavoratore").Value = Riga.Item("CodiceLavoratore", DataRowVersion.Original)
                .Parameters("@Original_Anno").Value = Riga.Item("Anno", DataRowVersion.Original)
                .Parameters("@Original_NumeroMese").Value = Riga.Item("NumeroMese", DataRowVersion.Original)
            End With

            ' ------------------------ Preparaqzione della chiave per colleganre il comando Datakey---
            CmdStipendiMensili.Connection = CnPensDip

            CmdStipendiMensili.ExecuteNonQuery()
        Catch ex As Exception
            MostraErrore(ex, "Salva Riga con concorrenza", "")
        End Try
        '                           ---------------------Qui si continua per il problema della cessazione del lavoro
        Dim Riga2 As DataRow = DsArcPensDip.Tables("CompensiMensiliTotali").Rows.Find(DataKey)
        '    ********************Se la riga non è stata trovata il salvataggio non è avvenuto---------

        If Riga2 Is Nothing Then

            MsgBar("Savataggio non effettuato", 0)

        End If

    End Sub
    ''' <summary>
    ''' Deletes the current record and writes the deletion to the database at once. Nothing can undo
    ''' it after Update.
    ''' </summary>
    Private Sub CmdElimina_Click(sender As Object, e As EventArgs) Handles CmdElimina.Click

        Dim RispostaMsg, Posizione As Integer
        Dim Msg As String = "Elimino il record corrente. Impossibile annullare.   Continuo?"
        Dim Style As Integer
        Dim Title As String = "Attenzione"    ' Define title.

        ' ----------------------------- Controlla se esiste un focus attivo-------------------------

        If sender.focused = False Then Exit Sub
        ' The method exits unless the button itself has focus.
        Style = MsgBoxStyle.YesNo    ' Define buttons.
        RispostaMsg = MsgBox(Msg, Style, Title)
        ' Definisce il Maessaggio, gli Angoli ed il Titolo.

        If RispostaMsg = MsgBoxResult.No Then

            Exit Sub    ' Viene Eseguita il termine della procedura
        End If


        Try
            ' Elimina il record attivo a livello di dataSource e DATAVIEW
            Posizione = BdsCompensiMensiliTotali.Position
            ' RemoveAt on a DataView-backed source marks the DataRow Deleted, and Update then
            ' sends the DELETE. Position is in the filtered, sorted view, so it is the grid's
            ' current row.
            BdsCompensiMensiliTotali.RemoveAt(Posizione)


            CnPensDip.Open()
            DaCompensiMensiliTotali.Update(DsArcPensDip, "CompensiMensiliTotali")
            DsArcPensDip.Tables("CompensiMensiliTotali").AcceptChanges()
            DvCompensiMensiliTotali.Table.AcceptChanges()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally

            CnPensDip.Close()

        End Try
        CmdRicalcola.Enabled = True
        CmdElimina.Enabled = False
    End Sub

    Private Sub CmdAnnulla_Click(sender As Object, e As EventArgs) Handles CmdAnnulla.Click

        ' CancelEdit reverts only the uncommitted edit of the current row. Changes already in the
        ' dataset stay until saved.
        BdsCompensiMensiliTotali.CancelEdit()
        AggiornaBdnAnniInseriti()
        CmdRicalcola.Enabled = True

    End Sub
    ' non saprei dove metterlo. detremina se c'è un focus per digitare
    Private Sub BaKTxtImportiAltri_TextChanged(sender As Object, e As EventArgs)
        '----------------- Esce se non c'è un focus attivo -----------
        If sender.focused = False Then Exit Sub
        Dim Valore As String = sender.text
        Dim Nome As String = sender.name
        Dim Numero As Integer
        If Valore = "" Then
            Numero = -1
            Select Case Nome
                Case "TxtImportiAccessori"
                    Numero = 6
                Case "TxtImportiAltri"
                    Numero = 5
                Case "TxtImportiIIS"
                    Numero = 4
                Case "TxtImportiStipendi"
                    Numero = 3
            End Select
        End If

    End Sub

    Private Sub CmdStampa_Click(sender As Object, e As EventArgs) Handles CmdStampa.Click
        ' --------------- Controllo della presenza di un Focus per la possibile stampa---------
        If sender.focused = False Then Exit Sub

        Dim Stampadocumento As New PrintDocument ' definisce il nuovo documento
        Dim Anteprima As New ClsPrintPreviewDialogSelectPrinter

        '---------------------------> Modificato per EstraiReport 062010
        ' Setta il documento in EstraiReport (modello)
        With Stampadocumento
            .PrinterSettings = DocumentoCampione.PrinterSettings
            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings
        End With

        '------------------------------------------------------------------------------------------

        RemoveHandler StampaTabella.PrintPage, AddressOf StampaTabella_PrintPage
        AddHandler StampaTabella.PrintPage, AddressOf StampaTabella_PrintPage
        ' The preview drives StampaTabella_PrintPage through the handler added just above.
        Anteprima.Document = StampaTabella

        Anteprima.ShowDialog()
    End Sub

    Private Sub StampaTabella_PrintPage(sender As Object, e As Printing.PrintPageEventArgs)
        Dim objGridPrinter As New StampaDataGridView(GrdCompensiMensili)

        ' Default per la stampa sono il primo e ultimo record da inserire nelle variabili
        '    ClsStampaDataGridView    ( dichiaraione di effetto)
        ' ************************** Impostazioni per la stampa ****************************

        Dim I, NumeroDatiDaStampare As Integer
        Dim FCell As Font
        Dim Primo As Integer = 0
        ' ToTable copies the filtered, sorted view, so the print follows what the grid shows.
        Dim Ultimo As Integer = DvCompensiMensiliTotali.ToTable.Rows.Count

        FCell = GrdCompensiMensili.DefaultCellStyle.Font
        StampaTabella.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
        ' ----------------------- Settiamo l'oggetto per l'impostazione della pagina --------
        e.PageSettings.PrinterSettings = StampaTabella.PrinterSettings

        ' --------------------------------------Settiaamo i due dataTable   TitoliStampa

        Dim TitoliStampa(35) As TipoDatiStampa
        Dim RiF_TitoloRef As Integer = 9

        ' Five spare rows are kept beyond the data rows, so 24 rows give indices 0 to 29. Row 0
        ' holds the headers built below.
        NumeroDatiDaStampare = DvCompensiMensiliTotali.ToTable.Rows.Count + 5

        Dim NotaBene(7) As TipoDatiStampa
        Dim NumeroNotaBene As Integer = 0

        ' --------------------------------------------------------------------------------------------------


        ' ---------------- Creazione di una tabella di soli dati -------------------------
        Dim Dati(NumeroDatiDaStampare, RiF_TitoloRef) As TipoDatiStampa
        Dim Nome As String
        Dim Larg As Integer
        Dim Csv As String
        Dim ALLineamento As System.Drawing.StringFormat
        Dim Xcm As Single

        For Riferimento As Integer = 0 To RiF_TitoloRef
            ' ------------------------------- Inizializza Variabili -----------------------------
            Nome = ""
            Larg = 0
            Csv = ""
            ALLineamento = New StringFormat
            Select Case Riferimento
                Case 0
                    ' nome del campo 0
                    Nome = "CodiceLavoratore"
                    Xcm = 10
                    Larg = TrasformainCentPollici(Xcm)
                    Csv = "Codice"
                    ALLineamento.Alignment = StringAlignment.Center

                Case 1
                    Nome = "Anno"
                    Xcm = 10
                    Larg = TrasformainCentPollici(Xcm)
                    Csv = "Anno"
                    ALLineamento.Alignment = StringAlignment.Center

                Case 2
                    Nome = "NumeroMese"
                    Xcm = 10
                    Larg = TrasformainCentPollici(Xcm)
                    Csv = "Mese"
                    ALLineamento.Alignment = StringAlignment.Far
                Case 3
                    Nome = "Stipendio"
                    Xcm = 20
                    Larg = TrasformainCentPollici(Xcm)
                    Csv = "Stipendio"
                    ALLineamento.Alignment = StringAlignment.Far
                Case 4
                    Nome = "IIS"
                    Xcm = 20
                    Larg = TrasformainCentPollici(Xcm)
                    Csv = "IIS"
                    ALLineamento.Alignment = StringAlignment.Far
                Case 5
                    Nome = "AltriCompensi01"
                    ALLineamento.Alignment = StringAlignment.Far
                    Xcm = 20
                    Larg = TrasformainCentPollici(Xcm)
                    Csv = "Altri Compensi"
                Case 6
                    Nome = "AltriCompensi02"
                    Xcm = 20
                    Larg = TrasformainCentPollici(Xcm)
                    Csv = "Ulteriori Compensi"
                    ALLineamento.Alignment = StringAlignment.Far
                Case 7
                    Nome = "CompensiAccessori"
                    Xcm = 20
                    Larg = TrasformainCentPollici(Xcm)
                    Csv = "Compensi Accessori"
                    ALLineamento.Alignment = StringAlignment.Far
                Case 8
                    Nome = "TotaleStipendio"
                    Xcm = 20
                    Larg = TrasformainCentPollici(Xcm)
                    Csv = "Totale Stipendio"
                    ALLineamento.Alignment = StringAlignment.Far
            End Select
            ' Only row 0 is filled here. Column 9 has no Case and keeps an empty Nome.
            With Dati(0, Riferimento)
                .Nome = Nome
                .Testo = Csv
                .Larghezza = Larg
                .LarghezzaF = Larg
                .Altezza = TrasformainCentPollici(10)
                .AllineamentoF = ALLineamento.Alignment
            End With
        Next


        ' ----------------------------- Stampa di tutti i tipi di oggetti tranne la tabella
        Try


            ' ---------------------------Intestazione 1----------------------------------------
            StampaInizioReport(TitoliStampa, "Dati carrriera", "", e)
            ' ----------------------------------Intestazioni 2----------------------------------------
            StampaCorpoDatiTabelle(Dati, DvCompensiMensiliTotali.ToTable, NumeroNotaBene, NumeroDatiDaStampare, e)
            ' ---------------------------Note a pie di pagina----------------------------------------
            StampaNotaBene(NotaBene, e)
        Catch ex As Exception
            MostraErrore(ex, "Errore nella stampa", "")
            Exit Sub
        End Try
        ' ----------------------------- Stampa di tutti i tipi di oggetti
        Dim Dato As TipoDatiStampa


        '   Stipendio
        '   '"ImportoIentificativoCompleto" funziona con Font di dimensioni 8 e 9 e 10 oltra tende a traballare
        For I = 1 To 35
            Dato = TitoliStampa(I)
            If Dato.Nome > "" Then StampaTestoCor(Dato, e)
        Next I

        ' -----------------------------------------------------------------Testi --------------------
        Dim J As Integer  ' nuemro delle riche
        Dim K As Integer  ' nuemro delle colonne
        For J = 0 To NumeroDatiDaStampare
            ' Only columns 1 to 8 are printed, so the code in column 0 and column 9 are skipped.
            For K = 1 To RiF_TitoloRef - 1
                Dato = Dati(J, K)
                ' VB string comparison treats Nothing as empty, so unset entries print nothing.
                If Dato.Nome > "" Then StampaTestoCor(Dato, e)
            Next K
        Next

        ' --------------------------------- Stampa Note a pie di pagina--------------------------

        For J = 1 To 7
            Dato = NotaBene(J)
            If Dato.Nome > "" Then StampaTestoCor(Dato, e)
        Next J


    End Sub
    ''' <summary>
    ''' Same layout as StampaTabella_PrintPage. A column change must be made in both.
    ''' </summary>
    Private Sub StampaTabellaPreruolo_PrintPage(sender As Object, e As Printing.PrintPageEventArgs)
        Dim objGridPrinter As New StampaDataGridView(GrdCompensiMensili)


        ' Default per la stampa sono il primo e ultimo record da inserire nelle variabili
        '    ClsStampaDataGridView    ( dichiaraione di effetto)
        ' ************************** Impostazioni per la stampa ****************************

        Dim I, NumeroDatiDaStampare As Integer
        Dim FCell As Font
        Dim Primo As Integer = 0
        Dim Ultimo As Integer = DvCompensiMensiliTotali.ToTable.Rows.Count


        FCell = GrdCompensiMensili.DefaultCellStyle.Font
        StampaTabella.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
        ' ----------------------- Settiamo l'oggetto per l'impostazione della pagina --------
        e.PageSettings.PrinterSettings = StampaTabella.PrinterSettings

        ' --------------------------------------Settiaamo i due dataTable   TitoliStampa

        Dim TitoliStampa(35) As TipoDatiStampa
        Dim RiF_TitoloRef As Integer = 9

        NumeroDatiDaStampare = DvCompensiMensiliTotali.ToTable.Rows.Count + 5

        Dim NotaBene(7) As TipoDatiStampa
        Dim NumeroNotaBene As Integer = 0

        ' ---------------- Creazione di una tabella di soli dati -------------------------
        Dim Dati(NumeroDatiDaStampare, RiF_TitoloRef) As TipoDatiStampa
        Dim Nome As String
        Dim Larg As Integer
        Dim Csv As String
        Dim ALLineamento As System.Drawing.StringFormat
        Dim Xcm As Single

        For Riferimento As Integer = 0 To RiF_TitoloRef
            ' ------------------------------- Inizializza Variabili -----------------------------
            Nome = ""
            Larg = 0
            Csv = ""
            ALLineamento = New StringFormat
            Select Case Riferimento
                Case 0
                    ' nome del campo 0
                    Nome = "CodiceLavoratore"
                    Xcm = 10
                    Larg = TrasformainCentPollici(Xcm)
                    Csv = "Codice"
                    ALLineamento.Alignment = StringAlignment.Center

                Case 1
                    Nome = "Anno"
                    Xcm = 10
                    Larg = TrasformainCentPollici(Xcm)
                    Csv = "Anno"
                    ALLineamento.Alignment = StringAlignment.Center

                Case 2
                    Nome = "NumeroMese"
                    Xcm = 10
                    Larg = TrasformainCentPollici(Xcm)
                    Csv = "Mese"
                    ALLineamento.Alignment = StringAlignment.Far
                Case 3
                    Nome = "Stipendio"
                    Xcm = 20
                    Larg = TrasformainCentPollici(Xcm)
                    Csv = "Stipendio"
                    ALLineamento.Alignment = StringAlignment.Far
                Case 4
                    Nome = "IIS"
                    Xcm = 20
                    Larg = TrasformainCentPollici(Xcm)
                    Csv = "IIS"
                    ALLineamento.Alignment = StringAlignment.Far
                Case 5
                    Nome = "AltriCompensi01"
                    ALLineamento.Alignment = StringAlignment.Far
                    Xcm = 20
                    Larg = TrasformainCentPollici(Xcm)
                    Csv = "Altri Compensi"
                Case 6
                    Nome = "AltriCompensi02"
                    Xcm = 20
                    Larg = TrasformainCentPollici(Xcm)
                    Csv = "Ulteriori Compensi"
                    ALLineamento.Alignment = StringAlignment.Far
                Case 7
                    Nome = "CompensiAccessori"
                    Xcm = 20
                    Larg = TrasformainCentPollici(Xcm)
                    Csv = "Compensi Accessori"
                    ALLineamento.Alignment = StringAlignment.Far
                Case 8
                    Nome = "TotaleStipendio"
                    Xcm = 20
                    Larg = TrasformainCentPollici(Xcm)
                    Csv = "Totale Stipendio"
                    ALLineamento.Alignment = StringAlignment.Far
            End Select
            With Dati(0, Riferimento)
                .Nome = Nome
                .Testo = Csv
                .Larghezza = Larg
                .LarghezzaF = Larg
                .Altezza = TrasformainCentPollici(10)
                .AllineamentoF = ALLineamento.Alignment
            End With
        Next


        ' ----------------------------- Stampa di tutti i tipi di oggetti tranne la tabella
        Try


            ' ---------------------------Intestazione 1----------------------------------------
            StampaInizioReport(TitoliStampa, "Dati carrriera", "", e)
            ' ----------------------------------Intestazioni 2----------------------------------------
            StampaCorpoDatiTabelle(Dati, DvCompensiMensiliTotali.ToTable, NumeroNotaBene, NumeroDatiDaStampare, e)
            ' ---------------------------Note a pie di pagina----------------------------------------
            StampaNotaBene(NotaBene, e)
        Catch ex As Exception
            MostraErrore(ex, "Errore nella stampa", "")
            Exit Sub
        End Try
        ' ----------------------------- Stampa di tutti i tipi di oggetti
        Dim Dato As TipoDatiStampa


        '   Stipendio
        '   '"ImportoIentificativoCompleto" funziona con Font di dimensioni 8 e 9 e 10 oltra tende a traballare
        For I = 1 To 35
            Dato = TitoliStampa(I)
            If Dato.Nome > "" Then StampaTestoCor(Dato, e)
        Next I

        ' -----------------------------------------------------------------Testi --------------------
        Dim J As Integer  ' nuemro delle riche
        Dim K As Integer  ' nuemro delle colonne
        For J = 0 To NumeroDatiDaStampare
            For K = 1 To RiF_TitoloRef - 1
                Dato = Dati(J, K)
                If Dato.Nome > "" Then StampaTestoCor(Dato, e)
            Next K
        Next

        ' --------------------------------- Stampa Note a pie di pagina--------------------------

        For J = 1 To 7
            Dato = NotaBene(J)
            If Dato.Nome > "" Then StampaTestoCor(Dato, e)
        Next J
    End Sub

    Private Sub CmdAzzera_Click(sender As Object, e As EventArgs) Handles CmdAzzera.Click
        Dim RispostaMsg As Integer
        Dim Msg As String = "Elimino tutti record. Impossibile annullare.   Continuo?"
        Dim Style As Integer
        Dim Title As String = "Attenzione"    ' Define title.

        ' ----------------------------- Controlla se esiste un focus attivo-------------------------

        If sender.focused = False Then Exit Sub
        Style = MsgBoxStyle.YesNo    ' Define buttons.
        RispostaMsg = MsgBox(Msg, Style, Title)
        ' Definisce il Maessaggio, gli Angoli ed il Titolo.

        If RispostaMsg = MsgBoxResult.No Then

            Exit Sub    ' Viene Eseguita il termine della procedura

        End If
        Try
            ' Only the rows the view shows are removed: this employee's records, or a single year
            ' when the filter is on. The new-row placeholder cannot be removed, so RemoveAt then
            ' throws and the empty Catch ends the loop.
            While GrdCompensiMensili.Rows.Count > 0
                GrdCompensiMensili.Rows.RemoveAt(0)

            End While
        Catch ex As Exception

        End Try

        Try
            CnPensDip.Open()
            ' All pending deletions are sent in one Update. If it throws, they stay pending in the
            ' dataset.
            DaCompensiMensiliTotali.Update(DsArcPensDip, "CompensiMensiliTotali")
            DsArcPensDip.Tables("CompensiMensiliTotali").AcceptChanges()
            DvCompensiMensiliTotali.Table.AcceptChanges()
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally

            CnPensDip.Close()

        End Try
        CmdRicalcola.Enabled = True
        CmdElimina.Enabled = False
    End Sub

    ' ------------------------- Gestione del DrawItem del listbox------------------------
    Private Sub LstAnniNecessari_DrawItem(sender As Object, e As DrawItemEventArgs) Handles LstAnniNecessari.DrawItem
        ' ---------------- Dichiara le gamme di colori da utilizzare----------------------
        Dim myBrushGreen As New SolidBrush(Color.Green)
        Dim myBrushRed As New SolidBrush(Color.Red)
        Dim myBrushNeutro As New SolidBrush(Color.LightYellow)
        Dim MyRiga As DataRow
        ' ---------------- Legge i dati della riga ciclica--------------------------------
        Dim DatoRiga As String = LstAnniNecessari.Items(e.Index).ToString()
        Dim rectf As Rectangle = e.Bounds

        Dim Formato As New StringFormat
        ' Definisi pèer ogni Item la ricerca del valore attivo (Appartiene alla data attualla )
        Formato.Alignment = StringAlignment.Center
        Dim MyColoreTesto As SolidBrush = myBrushRed

        ' ---------------- Cerca il record della data attiva
        MyRiga = C_Emolumenti.TabAnniConEmolumentiForniti.Rows.Find(DatoRiga)
        If MyRiga IsNot Nothing Then
            MyColoreTesto = myBrushGreen
        End If

        ' -------------------------- Stampa inizializzata al valore neutro ----------------------------
        '----------------- disegna il fondo e scrivi il testo
        e.Graphics.FillRectangle(myBrushNeutro, rectf)
        e.Graphics.DrawString(LstAnniNecessari.Items(e.Index).ToString(), e.Font, MyColoreTesto, e.Bounds, Formato)

        myBrushGreen.Dispose()
        myBrushNeutro.Dispose()
        myBrushRed.Dispose()
        MyColoreTesto.Dispose()


    End Sub

    Private Sub BdnCkFiltro_Click(sender As Object, e As EventArgs) Handles BdnCkFiltro.Click, BdnAnniInseriti.SelectedIndexChanged
        '------------------- Legge il passo da fare--------------------
        Try

            ' One handler serves both the button click and the combo change, and sender.name tells
            ' them apart. Checked is toggled by hand, and the red background marks the filter as
            ' on.
            If sender.name = "BdnCkFiltro" Then ' proviene da click o changed
                If BdnCkFiltro.Checked = False Then
                    BdnCkFiltro.Checked = True
                    BdnCkFiltro.BackColor = Color.Red
                Else
                    BdnCkFiltro.Checked = False
                    BdnCkFiltro.BackColor = Color.Beige
                End If
                '----------------Aggiorna la lista--------------------
                AggiornaFiltro()      ' reimposta il filtro

            ElseIf sender.name = "BdnAnniInseriti" And BdnCkFiltro.Checked And BdnAnniInseriti.Focused Then
                ' A combo change refilters only when the filter is on and the combo has focus, so
                ' selection changes made by data binding do not reapply it.
                AggiornaFiltro()
            End If
        Catch ex As Exception
            MostraErrore(ex, ex.StackTrace, "BdnCkFiltro_Click")
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same start-year rules as CaricaInListaAnno, but tests the NomeTipoCalcoloPensione
    ''' text instead of the one-letter code. The loop adds nothing, so the list is not changed here.
    ''' </summary>
    Private Sub AggiornaListeAnno()
        'definisci la lista del floint gv' 
        ' Aggiorna la lista degli anni fra gli anni che possono sinteticamente essere inseriti-----
        Dim P, P1, P2 As Integer
        P1 = DatiAnagrafe.DataPensione.Year
        P2 = 1996
        If DatiAnagrafe.OpzioneTuttoContributivo Then
            If DatiAnagrafe.NomeTipoCalcoloPensione <> "Contributivo" Then
                P2 = 1992
            Else
                P2 = DatiAnagrafe.DataImmissioneEconomica.Year
            End If
        Else
            If DatiAnagrafe.NomeTipoCalcoloPensione = "Contributivo" Then
                P2 = DatiAnagrafe.DataImmissioneEconomica.Year
            ElseIf DatiAnagrafe.NomeTipoCalcoloPensione = "Retributrivo" Then
                P2 = DatiAnagrafe.DataPensione.AddYears(-10).Year
            End If

        End If
        ' ----------------------------Popola la Lista------------------------------------------
        For P = P2 To P1

        Next
    End Sub
    Private Function AggiornaFiltro() As Boolean
        ' Aggiorna il filtro sui record da visualizzare
        Dim AnnoLocale As Integer = -1
        Try
            ' AnnoLocale stays -1 when nothing is selected.
            If Not BdnAnniInseriti.ComboBox.SelectedIndex < 0 Then
                AnnoLocale = BdnAnniInseriti.ComboBox.SelectedItem("Anno")
            End If
        Catch ex As Exception
            MostraErrore(ex, "Trova anno filtro", "AggiornaFiltro")
            Return False
        End Try

        Try
            Dim Frase As String = "codicelavoratore like '" & CodiceDipendeEmol & "'"
            ' Cancella prima il mascjhgeraggio
            DvCompensiMensiliTotali.RowFilter = Nothing
            ' ---------------------Verifica se esisteil selezionamento pr un anno
            If BdnCkFiltro.Checked And AnnoLocale > 1900 Then
                ' The year is added only when the filter button is on and the selected year is
                ' after 1900, giving for example "... and Anno = 2015".
                Frase = Frase & " and Anno = " & AnnoLocale
            End If
            DvCompensiMensiliTotali.RowFilter = Frase
            ' AnnoFiltro receives the selected year even with the filter off, and -1 when none is
            ' selected.
            C_Emolumenti.AnnoFiltro = AnnoLocale
        Catch ex As Exception
            MostraErrore(ex, "Aggiunge Filtro", "AggiornaFiltro")
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Evaluates one binary operation typed in an amount cell. '.' becomes ',' before parsing, and
    ''' Convert.ToDecimal parses with the current culture. Text without an operator is returned
    ''' unchanged with False, so the caller leaves the cell alone. Parse failures also return False.
    ''' </summary>
    Private Function ImportoCalcolato(Dato As String, ByRef Risultato As String) As Boolean
        ' la prima è il primo valore
        ' La seconda è il secondo vaolre
        ' La Terza è il risultato

        Dim PT As String
        PT = Dato
        Dim Primo As Decimal = 0
        Dim Secondo As Decimal = 0
        Dim SegnoMat As String = ""
        Dim Posizione As Integer = -1

        PT = Replace(PT, ".", ",")

        ' ----------------------------Se è tipo -325.65*+5 dà problemi
        ' ------------------------------------------------ocorre provvedoer forse con posizione succesiva
        If PT.StartsWith("-") Or PT.StartsWith("+") Then
            Posizione = PT.IndexOfAny(New Char() {"*"c, "+"c, "-"c, "/"c}, 1)
        Else
            Posizione = PT.IndexOfAny(New Char() {"*"c, "+"c, "-"c, "/"c})
        End If
        If Posizione < 0 Then
            Risultato = PT
            Return False
        Else
            If Posizione > 0 Then SegnoMat = PT.Substring(Posizione, 1)
            ' Split cuts at every occurrence of the sign, and only the first two pieces are used.
            Dim Valori() As String = PT.Split(SegnoMat)
            Try

                Primo = Convert.ToDecimal(Valori(0))
                Secondo = Convert.ToDecimal(Valori(1))
            Catch
                Return False
            End Try
            Select Case SegnoMat
                Case "+"
                    Risultato = (Primo + Secondo).ToString
                Case "*"
                    Risultato = (Primo * Secondo).ToString

                Case "-"
                    Risultato = (Primo - Secondo).ToString

                Case "/"
                    ' A Decimal division by zero throws, and the caller's Catch reports it.
                    Risultato = (Primo / Secondo).ToString
                Case Else
                    Return False
            End Select

        End If
        Return True
    End Function

    Public Function ExQuery(ByVal sSQL As String) As Long
        Dim strConn As String, m_objConn As OleDbConnection = Nothing, m_objCmd As OleDbCommand
        Try

            'Nome del provider Microsoft
            strConn = "Provider=Microsoft.Jet.OLEDB.4.0;"
            strConn += "Data Source=" + Application.StartupPath

            strConn &= "\DbSQL.mdb;"
            strConn += "Persist Security Info=False;"

            ' The connection string actually used is StringaConPensDip, which replaces the Jet
            ' string built above. The statement runs on its own connection, not CnPensDip.
            strConn = StringaConPensDip
            m_objConn = New OleDbConnection(strConn)
            m_objConn.Open()
            m_objCmd = New OleDbCommand(sSQL, m_objConn)

            'ExecuteNonQuery() esegue una query che non 
            'restituisce dati (UPDATE, DELETE, INSERT)
            'e restituisce il numero dei record coinvolti
            'nell'operazione

            Dim lngRecords As Long = m_objCmd.ExecuteNonQuery()
            m_objConn.Close()
            Return lngRecords
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
            ' 0 after an error cannot be told apart from zero rows affected.
            Return 0
        Finally
            If m_objConn IsNot Nothing Then m_objConn.Close()
        End Try
    End Function

    Private Sub BaKCaricaTabellaAnno()

    End Sub
    Private Sub CaricaInListaAnno()
        ' --------------- Svuota la lisbox e la popola con gli anni fra l'inizio del conteggio------
        LstAnniNecessari.BeginUpdate()
        LstAnniNecessari.Items.Clear()

        Dim P, P1, P2 As Integer
        ' The range runs from a start year to the pension year, inclusive. The start is 1996 by
        ' default. With OpzioneTuttoContributivo it is 1992, unless the code is "C", in which case
        ' it is the economic entry year. Without the option, "C" gives the entry year and "R"
        ' gives ten years before the pension year. For example, a 2024 pension with "R" lists 2014
        ' to 2024, eleven years. A start after the pension year leaves the list empty.
        P1 = DatiAnagrafe.DataPensione.Year
        P2 = 1996
        If DatiAnagrafe.OpzioneTuttoContributivo Then
            If DatiAnagrafe.CodiceTipoCalcoloPensione <> "C" Then
                P2 = 1992

            Else
                P2 = DatiAnagrafe.DataImmissioneEconomica.Year
            End If
        Else
            If DatiAnagrafe.CodiceTipoCalcoloPensione = "C" Then
                P2 = DatiAnagrafe.DataImmissioneEconomica.Year
            ElseIf DatiAnagrafe.CodiceTipoCalcoloPensione = "R" Then
                P2 = DatiAnagrafe.DataPensione.AddYears(-10).Year
            End If

        End If
        For P = P2 To P1
            LstAnniNecessari.Items.Add(P.ToString.Trim)
        Next
        LstAnniNecessari.EndUpdate()
    End Sub

    Private Sub BaKCreaTabAnniForniti()
        '-------------- Crea le due tabelle che verranno utilizzate per i totali -------------

        Dim TabAnniForniti As New DataTable("TabAnniForniti")

        Try
            With TabAnniForniti

                Dim CodiceDipende As New DataColumn("CodiceDipende")
                CodiceDipende.DataType = System.Type.GetType("System.String")

                .Columns.Add(CodiceDipende)

                Dim Anno As New DataColumn("Anno")
                Anno.DataType = System.Type.GetType("System.Int16")
                Anno.Unique = True
                .Columns.Add(Anno)
            End With

        Catch ex As Exception
            MostraErrore(ex, "Crea tabella Anni Emolumenti" & ex.StackTrace, "")
        End Try

    End Sub
    Private Function AggiornaBdnAnniInseriti() As Boolean
        C_Emolumenti.AggiornaTabelle()
        Return True
    End Function

    Private Sub LstAnniPresenti_DoubleClick(sender As Object, e As EventArgs)

        ' Toggles between all of the employee's rows and a single year. Text that is not exactly
        ' four characters becomes year 1800. Anno is compared with a quoted value here, unlike in
        ' AggiornaFiltro.
        If DvCompensiMensiliTotali.RowFilter = "Codicelavoratore like '" & CodiceDipendeEmol & "'" Then
            Dim sValore As String = sender.Text.ToString
            ' controlla che il valore non sia vuoto---
            If sValore.Length < 4 Or sValore.Length > 4 Then sValore = "1800"
            DvCompensiMensiliTotali.RowFilter = "Codicelavoratore like '" & CodiceDipendeEmol & "' and Anno = '" & Val(sValore) & "'"

        Else
            DvCompensiMensiliTotali.RowFilter = Nothing
            DvCompensiMensiliTotali.RowFilter = "Codicelavoratore like '" & CodiceDipendeEmol & "'"
        End If
    End Sub

    Private Sub LstAnniPresenti_DrawItem(sender As Object, e As DrawItemEventArgs)

        ' ---------------- Dichiara le gamme di colori da utilizzare----------------------
        Dim myBrushBlack As New SolidBrush(Color.Black)
        Dim myBrushNeutro As New SolidBrush(Color.LightYellow)
        Dim myBrushRed As New SolidBrush(Color.Black)
        ' ---------------- Legge i dati della riga ciclica--------------------------------
        Dim DatoRiga As String = ""
        Dim rectf As Rectangle = e.Bounds

        Dim Formato As New StringFormat
        ' Definisi pèer ogni Item la ricerca del valore attivo (Appartiene alla data attualla )
        Formato.Alignment = StringAlignment.Center

        ' -------------------------- Stampa inizializzata al valore neutro ----------------------------
        '----------------- disegna il fondo
        e.Graphics.FillRectangle(myBrushNeutro, rectf)

        myBrushNeutro.Dispose()
        myBrushRed.Dispose()

    End Sub

    ''' <summary>
    ''' Rebuilds the yearly tables, then repaints the years that have totals.
    ''' </summary>
    Private Sub CmdRicalcola_Click(sender As Object, e As EventArgs) Handles CmdRicalcola.Click
        Try
            C_Emolumenti.AggiornaTabelle()
            AggiornalistaAnno()

        Catch ex As Exception
            MostraErrore(ex, "Immetti Nuovo Valore", "CmdNuovo")

        End Try
    End Sub
    Private Sub AggiornalistaAnno()

        'definisci la lista del floint gv' 
        ' Aggiorna la lista degli anni fra gli anni che possono sinteticamente essere inseriti-----
        Dim P, PRic As Integer
        ' Each year that has yearly totals is removed and added back. The list is Sorted, so the
        ' item returns to its place and is repainted through DrawItem. FindString matches by
        ' prefix and returns -1 when the year is absent.
        For Each RigagGv As DataRow In C_Emolumenti.TabEmolumentiSommaAnno.Rows
            Try
                P = CType(RigagGv("Anno"), Integer)
                PRic = LstAnniNecessari.FindString(P.ToString.Trim)
                ' ---------------------- solo se l'anno è stato trovato si procede ---------------
                If PRic >= 0 Then
                    ' ---------------------- riempe la lista dell'Anno ----------------------
                    LstAnniNecessari.Items().Remove(P.ToString)
                    LstAnniNecessari.Items().Add(P.ToString)
                End If
            Catch ex As Exception
            End Try

        Next


    End Sub
    Private Sub CreaTabellaAnno()
        '-------------- Crea le due tabelle che verranno utilizzate per i totali -------------
        Try

        Catch ex As Exception
            MostraErrore(ex, "Crea tebella anno" & ex.StackTrace, "")
        End Try

    End Sub

    Private Sub GrdImporti_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
        'Adatta i dati alla visualizzazione come stringa o importo e alla precisione del dato
        If e.ColumnIndex > 1 Then
            ' Years before 2002 show whole amounts, and later years show two decimals.
            If GrdCompensiMensili.CurrentRow.Cells("Anno").Value < 2002 Then
                e.Value = String.Format("{0:F0}", e.Value)
            Else
                e.Value = String.Format("{0:F2}", e.Value)
            End If
        End If


    End Sub

    Private Sub CmdImporti_Click(sender As Object, e As EventArgs) Handles CmdImporti.Click

        FrmDirigenti_Stipendi.ShowDialog()

    End Sub
End Class
