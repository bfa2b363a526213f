' Shows and edits a table of contributory pension percentages, with one row per start date and
' age, taken from the shared dataset in VbAvvioPensione. The grid and the navigator are bound to
' that table through a sorted DataView and a BindingSource. A toolbar combo box filters the rows
' by start date. Saving commits pending edits, inserts new rows through the shared data adapter,
' then sends updates and deletes row by row with OleDb commands that open and close the shared
' connection. Printing pages the grid through a preview dialog, using static counters that persist
' across PrintPage calls.
Imports System.Drawing.Printing
Imports System.Data.Common
Imports System.Data.OleDb
Public Class FrmPercentualiContributivo
    ''' <summary>
    ''' A single print document is reused for every print; its PrintPage handler is reattached on
    ''' each print click.
    ''' </summary>
    Private StampaTabella As New PrintDocument
    Private DvPercentualePensioneContributivo As New DataView
    Private BdsPercentualePensioneContributivo As New BindingSource
    Private Sub FrmPercentualiContributivo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The view wraps the shared dataset table itself, so grid edits change that table
        ' directly, and the save routines read them from it.
        DvPercentualePensioneContributivo.Table = VbAvvioPensione.DsStipendi.Tables("PercentualePensioneContributivo")
        ' Sorting on both key columns lets DataView.Find in EffettuaUpdate locate a row by a
        ' two-value key in the same order.
        DvPercentualePensioneContributivo.Sort = "Datainizio ASC, Eta ASC"

        BdsPercentualePensioneContributivo.DataSource = DvPercentualePensioneContributivo

        BdvPercentualiContributivo.BindingSource = BdsPercentualePensioneContributivo
        GrdPercentaliContributivo.DataSource = BdsPercentualePensioneContributivo
        ' The combo box is filled only after binding, so choosing a date filters a source that is
        ' already attached.
        AggiornaDateFiltro()
    End Sub

    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        Try
            ' Errors on closing the shared connection are swallowed so the form always closes.
            VbAvvioPensione.CnStipendi.Close()
        Catch ex As Exception

        End Try
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Rebuilds the filter combo box with one short-date entry per row of
    ''' QDatePercentualePensioneContributivo, followed by "Tutti".
    ''' </summary>
    Private Sub AggiornaDateFiltro()

        BdnFiltaPercentuali.ComboBox.Items.Clear()

        Dim Riga As DataRow
        For Each Riga In VbAvvioPensione.DsStipendi.Tables("QDatePercentualePensioneContributivo").Rows
            Dim d As Date = Riga("DataInizio")
            BdnFiltaPercentuali.ComboBox.Items.Add(d.ToShortDateString)
        Next
        ' "Tutti" does not parse as a date, so selecting it makes the conversion in the handler
        ' below fail, and the filter is removed.
        BdnFiltaPercentuali.ComboBox.Items.Add("Tutti")
    End Sub

    Private Sub BdnFiltaPercentuali_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BdnFiltaPercentuali.SelectedIndexChanged

        Dim stringaFiltro As String
        Try
            ' The combo box text is converted with the current culture, the same culture
            ' ToShortDateString used to produce it; non-date text throws and falls to the Catch.
            Dim DataFiltro As Date = sender.text
            ' DataView filter expressions need date literals between # in invariant month/day/year
            ' form, e.g. 1 March 2024 becomes #3/01/2024#.
            stringaFiltro = "DataInizio =#" & DataFiltro.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
            BdsPercentualePensioneContributivo.Filter = stringaFiltro
        Catch ex As Exception
            BdsPercentualePensioneContributivo.RemoveFilter()
        End Try

    End Sub

    ''' <summary>
    ''' Each of the three stages (insert, update, delete) has its own Catch, so a failure in one
    ''' stage still lets the later stages run.
    ''' </summary>
    Private Sub CmdSalva_Click(sender As Object, e As EventArgs) Handles CmdSalva.Click, SalvaToolStripButton.Click


        MsgBar("Effettuo salvataggio", 0)
        Try
            ' Ending the edit writes the cell being typed into its DataRow; without it the last
            ' change would not appear in the row-state selections below.
            GrdPercentaliContributivo.EndEdit()
            BdsPercentualePensioneContributivo.EndEdit()
        Catch ex As Exception
            MostraErrore(ex, "Salvataggio", "")
        End Try


        If VbAvvioPensione.CnStipendi.State = ConnectionState.Closed Then VbAvvioPensione.CnStipendi.Open()


        Try
            ' Only rows in the Added state go to the adapter, which inserts them and, by default,
            ' accepts them once they succeed.
            VbAvvioPensione.DaPercentualePensioneContributivo.Update(VbAvvioPensione.DsStipendi.Tables("PercentualePensioneContributivo").Select("", "", DataViewRowState.Added))
        Catch eccEc As DuplicateNameException
            MsgBox(eccEc.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Salvataggio")
        Catch ex As Exception
            MostraErrore(ex, "salvataggio", "")

        End Try

        Try

            Dim RigheCambiate() As DataRow

            ' The selection is a snapshot array, so EffettuaUpdate can call AcceptChanges on each
            ' row without disturbing the loop.
            RigheCambiate = VbAvvioPensione.DsStipendi.Tables("PercentualePensioneContributivo").Select("", "", DataViewRowState.ModifiedCurrent)
            For Each Riga As DataRow In RigheCambiate
                EffettuaUpdate(Riga)
            Next

        Catch eccEuDcon As DuplicateNameException
            MsgBox(eccEuDcon.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Salvataggio")

        Catch eccDBCoe As DBConcurrencyException
            ' The row carried by the concurrency exception is passed through EffettuaUpdate once
            ' more.
            MostraErrore(eccDBCoe, "salvataggio", "")
            Dim Riga As DataRow
            Riga = eccDBCoe.Row
            EffettuaUpdate(Riga)

        Catch ex As Exception
            MostraErrore(ex, "salvataggio", "")
        End Try

        Try


            Try

                ' Coloro que han sido borrado después del último update.

                Dim RigheCancellate() As DataRow
                ' EffettuaDelete removes each row from the table once it is deleted in the database.
                RigheCancellate = VbAvvioPensione.DsStipendi.Tables("PercentualePensioneContributivo").Select("", "", DataViewRowState.Deleted)
                ' These rows are in the Deleted state, so EffettuaDelete reads their key from the
                ' Original version.
                For Each Riga As DataRow In RigheCancellate
                    EffettuaDelete(Riga)
                Next

            Catch eccDrial As DeletedRowInaccessibleException
                MsgBox(eccDrial.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Salvataggio")

            Catch ex As Exception
                MostraErrore(ex, "salvataggio", "")
            End Try


        Finally
            ' Runs even when a stage throws; EffettuaDelete and EffettuaUpdate already open and
            ' close the connection themselves on each call.
            VbAvvioPensione.CnStipendi.Close()
        End Try

        AggiornaDateFiltro()
        MsgBar("", 0)

    End Sub


    ''' <summary>
    ''' Writes the RowError of every row in the table that has errors to the console; the array
    ''' argument is not read.
    ''' </summary>
    Private Sub PrintRowErrs(ByRef RigheErrore() As DataRow, Tabella As DataTable)
        Dim Riga As DataRow
        For Each Riga In Tabella.Rows
            If Riga.HasErrors Then Console.WriteLine(Riga.RowError)
        Next
    End Sub


    Private Sub CmdElimina_Click(sender As Object, e As EventArgs) Handles CmdElimina.Click, BindingNavigatorDeleteItem.Click
        '
        ' Non si mette il salvataggio perchè una volta salvato come faccio a ripristinare ?
        '
        Dim Risp As DialogResult = MsgBox("Sicuro di voler eliminare il dato ", MsgBoxStyle.OkCancel, "ATTENZIONE")
        ' The delete goes to the database at once, not at the next save.
        If Risp = DialogResult.Cancel Then Exit Sub

        ' Nothing is deleted when there is no current row in the view.
        If BdsPercentualePensioneContributivo.Position < 0 Then Exit Sub

        ' Because the BindingSource wraps a DataView, Current is a DataRowView, and its Row is the
        ' underlying table row.
        Dim RigaVistaPercentuale As DataRowView = BdsPercentualePensioneContributivo.Current()
        Dim Riga As DataRow = RigaVistaPercentuale.Row
        EffettuaDelete(Riga)


    End Sub

    ''' <summary>
    ''' Deletes one record by its DataInizio and Eta key, then removes the row from the local table
    ''' only when the database delete matched a record or the row was never saved.
    ''' </summary>
    Private Sub EffettuaDelete(Riga As DataRow)

        ' A row already marked Deleted throws on its Current values, so its key is read from the
        ' Original version.
        Dim Versione As DataRowVersion = If(Riga.RowState = DataRowState.Deleted, DataRowVersion.Original, DataRowVersion.Current)
        ' A two-element key, indices 0 and 1, used later by Rows.Find, which expects the table's
        ' primary key values in this order.
        Dim Chiave(1) As Object
        Chiave(0) = Riga("DataInizio", Versione)
        Chiave(1) = Riga("Eta", Versione)
        Dim DataInizio As Date = Riga("DataInizio", Versione)
        Dim Eta As Integer = Riga("Eta", Versione)


        If VbAvvioPensione.CnStipendi.State = ConnectionState.Closed Then VbAvvioPensione.CnStipendi.Open()

        Try

            Dim CmdDelOrario As New OleDbCommand
            ' OleDb binds "?" placeholders by position, so the parameters must be added in the
            ' same order as the placeholders; their names are not matched.
            Dim Sql As String = "DELETE FROM PercentualePensioneContributivo WHERE ((DataInizio = ? ) AND (Eta = ?))"

            CmdDelOrario.CommandText = Sql
            CmdDelOrario.Connection = VbAvvioPensione.CnStipendi

            With CmdDelOrario.Parameters
                .Add("@DataInizio", OleDbType.DBDate)
                .Add("@eta", OleDbType.Integer)
            End With

            With CmdDelOrario
                ' The date is passed as a Date, not as text.
                .Parameters("@DataInizio").Value = DataInizio
                .Parameters("@eta").Value = Eta
            End With

            CmdDelOrario.Connection = VbAvvioPensione.CnStipendi
            ' Cases: Unchanged or Modified becomes Deleted through Delete, then AcceptChanges
            ' removes it; an already Deleted row is removed by AcceptChanges; an Added row is
            ' detached by Delete, so the second If is skipped. If zero records match, a saved row
            ' stays in the table.
            If CmdDelOrario.ExecuteNonQuery() > 0 OrElse Riga.RowState = DataRowState.Added Then
                If Riga.RowState <> DataRowState.Deleted Then Riga.Delete()
                If Riga.RowState = DataRowState.Deleted Then Riga.AcceptChanges()
            End If

            VbAvvioPensione.CnStipendi.Close()

        Catch ex As Exception
            MostraErrore(ex, "Elimina Dato", "")

        End Try

        ' The row is removed from the table above only after the database delete, so a missing key
        ' means the row is gone there.
        Dim RigaX As DataRow = VbAvvioPensione.DsStipendi.Tables("PercentualePensioneContributivo").Rows.Find(Chiave)

        ' When the key is still present, no message is shown; exceptions were already reported by
        ' MostraErrore.
        If RigaX Is Nothing Then
            MsgBar("Cancellazione effettuata", 0)
        End If

        Exit Sub

    End Sub

    ''' <summary>
    ''' Writes all fourteen columns of one edited row, matching the record by its original key so a
    ''' changed DataInizio or Eta is still found.
    ''' </summary>
    Private Sub EffettuaUpdate(Riga As DataRow)

        ' Qui ci vuole la seconda ricerca perchè bisogna tener conto che la data inizio può essere cambiata.

        Dim Chiave(1) As Object
        Chiave(0) = Riga("DataInizio")
        Chiave(1) = Riga("Eta")
        Dim DataInizio As Date = Riga("DataInizio")
        Dim Eta As Integer = Riga("Eta")

        If VbAvvioPensione.CnStipendi.State = ConnectionState.Closed Then VbAvvioPensione.CnStipendi.Open()

        Try

            Dim CmdAggPercentuale As New OleDbCommand
            ' The backquotes let columns named by the digits 0 to 11 be used as identifiers.
            Dim Sql As String = "UPDATE `PercentualePensioneContributivo` SET `DataInizio` = ?, `Eta` = ?, " &
                  "`0` = ?, `1` = ?, `2` = ?, `3` = ?, `4` = ?, `5` = ?, `6` = ?, `7` = ?, `8` = ?, `9` = ?, `10` = ?, `11` = ?  " &
                  "WHERE ((DataInizio = ? ) AND (Eta = ?))"

            CmdAggPercentuale.CommandText = Sql
            CmdAggPercentuale.Connection = VbAvvioPensione.CnStipendi

            ' Sixteen parameters in placeholder order: the new key, the twelve Single values and
            ' the original key.
            With CmdAggPercentuale.Parameters
                .Add("@DataInizio", OleDbType.DBDate)
                .Add("@eta", OleDbType.Integer)
                .Add("@0", OleDbType.Single)
                .Add("@1", OleDbType.Single)
                .Add("@2", OleDbType.Single)
                .Add("@3", OleDbType.Single)
                .Add("@4", OleDbType.Single)
                .Add("@5", OleDbType.Single)
                .Add("@6", OleDbType.Single)
                .Add("@7", OleDbType.Single)
                .Add("@8", OleDbType.Single)
                .Add("@9", OleDbType.Single)
                .Add("@10", OleDbType.Single)
                .Add("@11", OleDbType.Single)
                .Add("@Original_DataInizio", OleDbType.DBDate)
                .Add("@Original_Eta", OleDbType.Integer)
            End With

            With CmdAggPercentuale
                .Parameters("@DataInizio").Value = Riga("datainizio")
                .Parameters("@eta").Value = Riga("eta")
                .Parameters("@0").Value = Riga("0")
                .Parameters("@1").Value = Riga("1")
                .Parameters("@2").Value = Riga("2")
                .Parameters("@3").Value = Riga("3")
                .Parameters("@4").Value = Riga("4")
                .Parameters("@5").Value = Riga("5")
                .Parameters("@6").Value = Riga("6")
                .Parameters("@7").Value = Riga("7")
                .Parameters("@8").Value = Riga("8")
                .Parameters("@9").Value = Riga("9")
                .Parameters("@10").Value = Riga("10")
                .Parameters("@11").Value = Riga("11")
                ' The Original versions of columns 0 and 1 fill the WHERE clause, so the record is
                ' found by its values as last loaded or accepted.
                .Parameters("@Original_DataInizio").Value = Riga(0, DataRowVersion.Original)
                .Parameters("@Original_Eta").Value = Riga(1, DataRowVersion.Original)
            End With

            CmdAggPercentuale.Connection = VbAvvioPensione.CnStipendi
            ' When no record matches, the row stays Modified and is picked up again on the next
            ' save.
            If CmdAggPercentuale.ExecuteNonQuery() > 0 Then Riga.AcceptChanges()

            VbAvvioPensione.CnStipendi.Close()

        Catch ex As Exception
            MostraErrore(ex, "Elimina Dato", "")

        End Try


        ' Chiave holds the current key values, so Find succeeds for an edited row that is still in
        ' the table.
        Dim RigaX As DataRow = VbAvvioPensione.DsStipendi.Tables("PercentualePensioneContributivo").Rows.Find(Chiave)

        ' A row that is still present and still not Unchanged was not written; the user is told,
        ' and the grid moves to that row.
        If RigaX IsNot Nothing AndAlso Riga.RowState <> DataRowState.Unchanged Then


            Dim Posizione As Integer

            MsgBar("Savataggio non effettuato", 0)
            ' The sort is set again because DataView.Find searches on the sort columns, which must
            ' match the order of Chiave.
            DvPercentualePensioneContributivo.Sort = "DataInizio ASc, Eta ASC"
            Posizione = DvPercentualePensioneContributivo.Find(Chiave)
            BdsPercentualePensioneContributivo.Position = Posizione


        End If


        Exit Sub


    End Sub

    Private Sub StampaToolStripButton_Click(sender As Object, e As EventArgs) Handles StampaToolStripButton.Click

        Dim DialogPW As New ClsPrintPreviewDialogSelectPrinter

        With StampaTabella
            ' Printer and page settings are taken from the shared sample document, and landscape
            ' is then forced.
            .PrinterSettings = VbStampaFunzioni.DocumentoCampione.PrinterSettings
            .DefaultPageSettings = VbStampaFunzioni.DocumentoCampione.DefaultPageSettings
            .DefaultPageSettings.Landscape = True
            .DocumentName = "Percentuali Contributivo"
        End With

        ' Removing the handler before adding it keeps it attached once, however many times the
        ' button is clicked; removing a handler that is not attached has no effect.
        RemoveHandler StampaTabella.PrintPage, AddressOf StampaTabella_PrintPage
        AddHandler StampaTabella.PrintPage, AddressOf StampaTabella_PrintPage

        DialogPW.Document = StampaTabella

        DialogPW.ShowDialog()
    End Sub

    ''' <summary>
    ''' Called once for each page; the Static counters keep the page number and the starting row
    ''' between calls and are reset after the last page.
    ''' </summary>
    Private Sub StampaTabella_PrintPage(sender As Object, e As PrintPageEventArgs)


        ' Enumero le pagine a video.
        Static Pagina As Integer

        Static RowRimaste As Integer
        Dim NumRighe As Integer = GrdPercentaliContributivo.Rows.Count
        Dim Fontx As Font = (GrdPercentaliContributivo.DefaultCellStyle.Font)
        ' A new grid printer is made for each page; it starts at RigaIniziale, and after Draw it
        ' reports in RigaFinale the last row it printed.
        Dim PrintGrid As New StampaDataGridView(GrdPercentaliContributivo)
        Dim statusy As Integer = 0


        StampaTabella.DefaultPageSettings = VbStampaFunzioni.DocumentoCampione.DefaultPageSettings
        e.PageSettings.PrinterSettings = StampaTabella.PrinterSettings
        '
        ' Effettua la numerazione delle pagine.
        '
        Pagina += 1

        ' La variabile Riga Finale è l'ultima mentre la riga da iniziare è la prima
        statusy = RowRimaste
        PrintGrid.RigaIniziale = statusy ' Variabile che indica da quale riga cominciare la stampa (la prima)
        PrintGrid.Draw(e)
        ' La riga finale da stampare diventa l'ultima stampata 
        RowRimaste = PrintGrid.RigaFinale ' Variabile che indica quale è l'ultima riga stampata.

        ' The page number is drawn at a fixed position in the grid's default font.
        e.Graphics.DrawString("Pagina n." & Pagina, Fontx, Brushes.Black, 100, 20)
        ' Example: with 50 grid rows, a page ending at row 30 gives 30 < 49, so another page
        ' follows and starts from row 30.
        If RowRimaste < NumRighe - 1 Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            ' The reset makes the next preview or print start again at page 1, row 0.
            RowRimaste = 0 : Pagina = 0
        End If
    End Sub

End Class
