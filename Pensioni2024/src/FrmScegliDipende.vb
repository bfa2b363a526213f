''' <summary>
''' Lists the employees of the Anagrafe table in a grid, sorted by surname and name, and narrows the
''' list as a surname is typed. Each command acts on the row that grid, navigator and buttons share
''' through one BindingSource, which is bound only when Load finds rows. Choosing a row loads that
''' employee as the one in use, stores its code in the registry and shows it in the status bar of
''' MdiFrmBase. Deleting a row saves the deletion along with the employee's other records. Every
''' database step opens and closes CnPensDip around the shared DataSet DsArcPensDip.
''' </summary>
Public Class FrmScegliDipende

    ''' <summary>
    ''' The grid, the navigator and the surname filter all work through this sorted, filtered view
    ''' of the Anagrafe table.
    ''' </summary>
    Private DvAnagrafe As New DataView
    Private DaAnagrafeCorrente As New System.Data.OleDb.OleDbDataAdapter
    Private AnagrafeBindingSource As New BindingSource

    Private Sub FrmScegliDipende_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The restore command is enabled only for a registered user.
        If Not ProPro.UtenteRegistrato Then
            CmdRipristina.Enabled = False
        Else
            CmdRipristina.Enabled = True
        End If

        Try

            DvAnagrafe.Table = DsArcPensDip.Tables("Anagrafe")
            DvAnagrafe.Sort = "Cognome, Nome"
            DvAnagrafe.RowFilter = "(codicelavoratore not like 'NESSUNO') and (codicelavoratore not like 'CoBak')"

        Catch ex As NullReferenceException
            MsgBar("Servizi non di ruolo non trovati", 0)
        Catch ex As Exception
            MostraErrore(ex, "Archivi", "")
        End Try

        ' When there are no rows, the method stops before any binding, so the grid stays empty.
        If DvAnagrafe.Count = 0 Then
            MsgBox("Nessun dato in memoria", 16, "Attenzione")
            Exit Sub
        End If

        ' The grid cannot add or edit rows, but deleting is still allowed for the navigator and
        ' the delete command.
        DvAnagrafe.AllowNew = False
        DvAnagrafe.AllowEdit = False

        AnagrafeBindingSource.DataSource = DvAnagrafe
        BdvAnagrafe.BindingSource = AnagrafeBindingSource
        ' The navigator removes the row in its own Click handler, added after this form's, so this
        ' form's handler is added again to save once the row is gone.
        RemoveHandler BindingNavigatorDeleteItem.Click, AddressOf BindingNavigatorDeleteItem_Click
        AddHandler BindingNavigatorDeleteItem.Click, AddressOf BindingNavigatorDeleteItem_Click

        ' Only the columns designed on the grid are shown, not one per table column.
        GrdDipende.AutoGenerateColumns = False
        GrdDipende.DataSource = AnagrafeBindingSource

        Me.GrdDipende.Focus()

    End Sub

    Private Sub CmdScegli_Click(sender As Object, e As EventArgs) Handles CmdScegli.Click, GrdDipende.DoubleClick

        Dim UltimoCodice As String

        UltimoCodice = DatiAnagrafe.CodiceDipende
        If UltimoCodice = "NESSUNO" And DatiAnagrafe.Cognome.Trim > "" Then 'In questa condizione l'utente non ha salvato le modifiche e non ha scelto un codice
            If MsgBox("Dato in memoria non salvato, lo salvo?", MsgBoxStyle.YesNo, "Attenzione") = MsgBoxResult.Yes Then
                SalvaDipende("ProvaSa", "Nessuno", 0)
            End If
        End If

        Try
            Dim Codice As String = BdvAnagrafe.BindingSource.Current("CodiceLavoratore")
            ' Return still runs the Finally block, but it skips everything after the Try.
            If Codice = UltimoCodice Then
                MsgBox("Il codice scelto è uguale a quello in uso", 16, "Attenzione")
                Return
            End If
            ' Order matters here: the employee is read first, then the anagrafe form and
            ' ScrivePensSET work on the newly loaded data, and only then is the code stored in the
            ' registry.
            LeggeDipende(Codice)
            FrmAnagrafe.AggiornaControlli()
            ScrivePensSET()

            SaveSetting(RegSezione, RegApplicazione, "CodiceDipende", Codice)

            AggiornaNomeClasseServiziRuolo(Codice)

        Catch ex As Exception
            MostraErrore(ex, "Carica dati", "")
        Finally
            ' This runs even after an error, so the status bar shows whichever code ended up in
            ' DatiAnagrafe.
            MdiFrmBase.BarraStato.Panels(2).Text = DatiAnagrafe.CodiceDipende

        End Try

        ' This is reached after a failed load too, because the Catch above does not leave the
        ' method.
        CancellaDipende("Nessuno")

        If AggiornaCarriera() Then
            MsgBar("", 1)
        End If

        ' The name is checked late-bound, so a double click on the grid leaves the form open for
        ' another choice.
        If sender.name = "CmdScegli" Then
            Close()
        End If

    End Sub

    Private Sub CmdElimina_Click(sender As Object, e As EventArgs) Handles CmdElimina.Click

        Dim Resp As DialogResult
        Dim CodiceLavoratore As String
        Dim Riga As DataRow

        ' Style 1 is OK/Cancel, and only Cancel stops the deletion.
        Resp = MsgBox("Sicuro di voler eliminare il dato ", 1, "ATTENZIONE")
        If Resp = DialogResult.Cancel Then
            Exit Sub
        End If

        ' The code is read before RemoveAt, because afterwards Current points at another row.
        CodiceLavoratore = BdvAnagrafe.BindingSource.Current("CodiceLavoratore")
        Try

            Dim pos As Integer = BdvAnagrafe.BindingSource.Position
            ' Removing through the view marks the DataRow for deletion, and Update then sends the
            ' delete to the database.
            BdvAnagrafe.BindingSource.RemoveAt(pos)

            BdvAnagrafe.BindingSource.EndEdit()
            GrdDipende.EndEdit()

            CnPensDip.Open()
            DaAnagrafe.Update(DsArcPensDip, "Anagrafe")
            ' The database drops the employee's other rows with the Anagrafe row; so does the DataSet.
            CancellaArchiviAnagrafe(CodiceLavoratore, 0)
            DsArcPensDip.Tables("Anagrafe").AcceptChanges()
            DsArcPensDip.AcceptChanges()
        Catch ex As Exception
            MostraErrore(ex, "Elimina Dato", "")
        Finally
            CnPensDip.Close()
        End Try

        ' Find needs CodiceLavoratore as the table's primary key, and the success message appears
        ' only when no row with that code is left.
        Riga = DsArcPensDip.Tables("Anagrafe").Rows.Find(CodiceLavoratore)

        If Riga Is Nothing Then
            MsgBar("Cancellazione effettuata", 0)
        End If

        ' The table is cleared first so that Fill leaves it holding only what the database now
        ' has.
        DsArcPensDip.Tables("ServiziRuolo").Clear()
        Try
            CnPensDip.Open()
            DaServiziRuolo.Fill(DsArcPensDip, "ServiziRuolo")
        Catch ex As Exception
            MostraErrore(ex, "Apre archivio anagrafe", "")
        Finally
            CnPensDip.Close()
        End Try


        ' Once the view is empty, there is nothing left to delete.
        If DvAnagrafe.Count = 0 Then
            CmdElimina.Enabled = False
        End If
        GrdDipende.Focus()

    End Sub

    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click

        Close()
        Dispose()

    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorDeleteItem.Click


        Try

            CnPensDip.Open()
            ' The database drops the employee's other rows with the Anagrafe row; so does the DataSet.
            For Each Riga As DataRow In DsArcPensDip.Tables("Anagrafe").Select("", "", DataViewRowState.Deleted)
                CancellaArchiviAnagrafe(Riga("CodiceLavoratore", DataRowVersion.Original), 0)
            Next
            ' Update sends the pending deletes, and AcceptChanges then drops the Deleted rows from
            ' memory.
            DaAnagrafe.Update(DsArcPensDip, "Anagrafe")
            DsArcPensDip.Tables("Anagrafe").AcceptChanges()
            DsArcPensDip.AcceptChanges()
        Catch ex As Exception
            MostraErrore(ex, "Elimina Dato", "")
        Finally
            CnPensDip.Close()
        End Try

    End Sub

    Private Sub CmdEsporta_Click(sender As Object, e As EventArgs) Handles CmdEsporta.Click

        Dim CodiceDipe As String
        Dim Cognome As String
        Dim Nome As String
        Dim Riferimento As String

        Try
            CodiceDipe = BdvAnagrafe.BindingSource.Current("CodiceLavoratore")
            Cognome = BdvAnagrafe.BindingSource.Current("Cognome")
            Nome = BdvAnagrafe.BindingSource.Current("Nome")
            ' The reference is the surname followed by the name, with apostrophes removed and cut
            ' to six characters: Rossi and Mario give RossiMario, then RossiM. A result of exactly
            ' six characters stays whole, and an empty one falls back to the code.
            Riferimento = Cognome + Nome
            Riferimento = EliminaApostrofoDaNome(Riferimento)
            If Riferimento.Length <= 0 Then
                Riferimento = CodiceDipe
            Else
                If Riferimento.Length >= 7 Then
                    Riferimento = Riferimento.Substring(0, 6)
                End If
            End If
            ' Only OK exports; the code and the reference are passed along with "XLS".
            If MsgBox("Esporto i dati di " & Cognome & " " & Nome & "?", 1, "Attenzione") = MsgBoxResult.Ok Then
                BackupArchivi(CodiceDipe, Riferimento, "XLS")

            Else
                MsgBox("Azione Annullata ", , "Attenzione")
            End If

        Catch ex As Exception
            MostraErrore(ex, "Esporta Dato", "")
        End Try

    End Sub


    ''' <summary>
    ''' This runs on TextChanged, so the view is refiltered on every keystroke. Apostrophes are
    ''' doubled so that a surname containing one stays a valid string literal in the filter.
    ''' </summary>
    Private Sub ToolStripTextBox1_Click(sender As Object, e As EventArgs) Handles ToolStripTextBox1.TextChanged

        Dim Filtro As String

        Try

            Filtro = ToolStripTextBox1.Text.Replace("'", "''")
            DvAnagrafe.RowFilter = ""
            ' This keeps the load-time exclusion of the two codes while a surname is typed. An
            ' empty box gives "Like '%'", which lists every remaining row with a non-null surname.
            DvAnagrafe.RowFilter = "(codicelavoratore not like 'NESSUNO') and (codicelavoratore not like 'CoBak') and (Cognome Like '" & Filtro & "%')"
        Catch ex As Exception
            MostraErrore(ex, "Filtra per cognome", "")
            ' On failure the filter is emptied, so every row is listed, including the two excluded
            ' codes.
            DvAnagrafe.RowFilter = ""

        End Try

    End Sub

    ''' <summary>
    ''' Sets the salary class name in one employee's ServiziRuolo rows in memory. Rows starting on
    ''' or after the cut-off date whose name is the literal 'NN', quotes included, get the name
    ''' Nomeclasse95 works out from start date and class year. Nothing here writes the change to the
    ''' database.
    ''' </summary>
    Private Sub AggiornaNomeClasseServiziRuolo(ByRef _Codice As String)

        Dim DvServizi As DataView
        Dim RVServizi As DataRowView

        Try

            DvServizi = New DataView(DsArcPensDip.ServiziRuolo)
            ' Like without wildcards matches only the exact code.
            DvServizi.RowFilter = "codicelavoratore like '" & _Codice & "'"
            For Each RVServizi In DvServizi
                ' Each row has its own Try, so a row whose values fail to convert is reported and
                ' the loop goes on. Errors outside the loop are dropped without a message.
                Try
                    Dim DataStipendio As Date
                    Dim AnnoClasse As Integer
                    Dim NomeClasse As String

                    DataStipendio = RVServizi("DataInizio")
                    AnnoClasse = RVServizi("AnnoClasseStipendio")
                    NomeClasse = RVServizi("NomeClasseStipendio")

                    If DataStipendio >= #12/31/1995# And NomeClasse = "'NN'" Then
                        RVServizi("NomeClasseStipendio") = Nomeclasse95(DataStipendio, AnnoClasse)
                    End If
                Catch ex As Exception
                    MostraErrore(ex, "Aggiorna Motivazione ", RVServizi("CodiceLavoratore"))
                End Try
            Next

        Catch

        End Try
    End Sub

    Private Sub CmdRipristina_Click(sender As Object, e As EventArgs) Handles CmdRipristina.Click

        ' Only a registered user can reach this, because Load disables the button otherwise.
        RipristinaArchivi_IxveTro(False)

    End Sub
End Class
