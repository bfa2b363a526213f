''' <summary>
''' A form that copies worker records from an archive dataset (DsRipristina) into the live dataset
''' of VbAvvioPensione, then writes them to the database on request. DsRipristina must be assigned
''' before the form loads, because Load binds its Anagrafe table to the grid at once. The restore
''' handler copies each chosen Anagrafe row and then the rows with the same CodiceLavoratore from
''' every other archive table, through RipristinaTabella and RipristinaRigaTabella. It then fills in
''' missing pension, salary-date and salary-class fields in the live data. Nothing reaches the
''' database until CmdSalva, or SalvaDati on close, runs the adapters' Update calls.
''' </summary>
Public Class FrmArchiviRipristina
    Private Declare Auto Function AllocConsole Lib "kernel32.dll" () As Boolean
    ''' <summary>
    ''' Starts True, turns False as soon as a restore begins, and turns True again only after
    ''' CmdSalva finishes every Update.
    ''' </summary>
    Private FlagSalvato As Boolean = True
    'questo dataset  contiene il database letto
    Friend DsRipristina As System.Data.DataSet
    'Questo dataset contine la struttura della tabella letta per il ripristino
    Private SchemaTabellaEsterna As New System.Data.DataTable

    ''' <summary>
    ''' View over the archive's Anagrafe table; the surname box filters this view, and so filters
    ''' the grid.
    ''' </summary>
    Private DvAnagrafe As New System.Data.DataView
    Private DaAnagrafeCorrente As New System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Links DvAnagrafe to both the navigator and the grid, so its Current row is the worker that
    ''' CmdScegli restores.
    ''' </summary>
    Private AnagrafeBindingSource As New BindingSource
    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        ' Close raises FormClosed first, so the unsaved-changes prompt runs before the form is
        ' disposed.
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Checks the live dataset, not the archive, so any restored rows not yet written to the
    ''' database trigger the save prompt.
    ''' </summary>
    Private Sub FrmArchiviSalva_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            If VbAvvioPensione.DsArcPensDip.HasChanges Then
                Dim Aggiorna As MsgBoxResult
                Dim Msg As String
                Dim Stile As String
                Msg = "I dati sono cambiati. Li salvo?"
                Stile = "Attenzione"
                Aggiorna = MsgBox(Msg, MsgBoxStyle.YesNo, Stile)
                If Aggiorna = MsgBoxResult.Yes Then
                    SalvaDati()
                End If
            End If
        Catch ex As Exception
            MostraErrore(ex, "Chiusura Quadro", "")
        End Try
    End Sub
    ''' <summary>
    ''' Anagrafe is written in the outer Try, so a failure there skips every other table; a failure
    ''' in any later table stops the rest. Exit Sub still runs Finally, so the connection is always
    ''' closed.
    ''' </summary>
    Private Sub SalvaDati()
        Try
            VbAvvioPensione.CnPensDip.Open()
            VbAvvioPensione.DaAnagrafe.Update(VbAvvioPensione.DsArcPensDip, "Anagrafe")
            Try
                VbAvvioPensione.DaDatiPeriodiPensione.Update(VbAvvioPensione.DsArcPensDip, "DatiPeriodiPensione")
                VbAvvioPensione.DaServiziRuolo.Update(VbAvvioPensione.DsArcPensDip, "ServiziRuolo")
                VbAvvioPensione.DaServiziPreRuolo.Update(VbAvvioPensione.DsArcPensDip, "ServiziPreRuolo")
                VbAvvioPensione.DaCompensiMensiliTotali.Update(VbAvvioPensione.DsArcPensDip, "CompensiMensiliTotali")
                VbAvvioPensione.DaCompensiMensiliDirigenti.Update(VbAvvioPensione.DsArcPensDip, "CompensiMensiliDirigenti")
            Catch ex As Exception
                MostraErrore(ex, "Errore in salvataggio Servizi", "")
                Exit Sub
            End Try
        Catch ex As Exception

            MostraErrore(ex, "Errore in salvataggio Anagrafe", "")
            Exit Sub
        Finally
            VbAvvioPensione.CnPensDip.Close()
        End Try
        ' Reached only when every Update succeeded; after a failure the pending changes stay in
        ' the dataset so a later save can resend them.
        VbAvvioPensione.DsArcPensDip.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Hiding AddNewItem keeps the navigator from adding rows to the archive view, and
    ''' AutoGenerateColumns False limits the grid to its designed columns.
    ''' </summary>
    Private Sub FrmArchiviSalva_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DvAnagrafe.Table = DsRipristina.Tables("Anagrafe")

        BdvAnagrafe.AddNewItem.Visible = False
        AnagrafeBindingSource.DataSource = DvAnagrafe
        BdvAnagrafe.BindingSource = AnagrafeBindingSource
        GrdAnagrafe.AutoGenerateColumns = False
        GrdAnagrafe.DataSource = AnagrafeBindingSource
    End Sub

    ''' <summary>
    ''' One handler serves both buttons: CmdScegli restores only the selected worker, CmdRipristina
    ''' restores all of them. Each disables the other button, and only a complete save enables both
    ''' again.
    ''' </summary>
    Private Sub CmdRipristina_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdRipristina.Click, CmdScegli.Click
        Dim FiltroPerScelta As String = ""
        If sender.name = "CmdScegli" Then
            If AnagrafeBindingSource.Current Is Nothing Then Exit Sub
            CodiceDipende = AnagrafeBindingSource.Current("CodiceLavoratore")
            ' An empty filter makes Select return every archive row, which is how CmdRipristina
            ' covers all workers.
            FiltroPerScelta = "Codicelavoratore like '" & CodiceDipende & "'"
            CmdRipristina.Enabled = False
        Else
            CmdScegli.Enabled = False
        End If
        ' Maximum allows one step per archive row plus the later steps. With 10 rows the maximum
        ' is 14, and the value reaches at most 1+10+2 = 13.
        MdiFrmBase.ProgressCalcola.Maximum = DsRipristina.Tables("Anagrafe").Rows.Count + 4
        MdiFrmBase.ProgressCalcola.Minimum = 1
        MdiFrmBase.ProgressCalcola.Value = 1
        Dim Tabprec As String
        Dim Contarighe As Integer
        Dim Msg As String
        Msg = "Ripristino Anagrafe"

        MsgBar(Msg, 0)
        Tabprec = ""

        Contarighe = 0
        FlagSalvato = False
        Try
            For Each RigaAna As DataRow In DsRipristina.Tables("Anagrafe").Select(FiltroPerScelta)
                MdiFrmBase.ProgressCalcola.Value += 1
                Dim Codice As String
                Codice = RigaAna.Item("CodiceLavoratore")
                ' When the check returns True the worker is not copied, and only the status bar
                ' reports the code.
                If Not ControllaMemorizzazioneCodice(Codice) Then
                    ' The other tables are restored only after the worker's Anagrafe row was added
                    ' successfully.
                    If RipristinaRigaTabella(RigaAna, "Anagrafe") Then

                        'Qui ripristiniamo tutte le altre tabelle
                        Contarighe += 1
                        ' Each archive table is visited; Anagrafe and any table without a
                        ' CodiceLavoratore column are skipped.
                        For Each TabRiDati As System.Data.DataTable In DsRipristina.Tables
                            Dim NomeTabella = TabRiDati.TableName
                            Try
                                Tabprec = NomeTabella
                                If NomeTabella <> "Anagrafe" Then
                                    Dim dvAppoggio As New System.Data.DataView
                                    dvAppoggio.Table = TabRiDati
                                    Try
                                        If VericaPresenzaColonna("CodiceLavoratore", dvAppoggio.Table) Then
                                            ' ToTable copies only the filtered rows into a new
                                            ' table, so RipristinaTabella sees only this worker's
                                            ' rows.
                                            dvAppoggio.RowFilter = "CodiceLavoratore like '" & Codice & "'"
                                            Msg = " Ripristino " & UCase$(NomeTabella) & "     " & Codice
                                            MsgBar(Msg, 0)
                                            ' A failed table is reported on the status bar, and
                                            ' the loop moves on to the next table.
                                            If Not RipristinaTabella(dvAppoggio.ToTable, NomeTabella) Then
                                                Msg = "Attenzione  " & UCase$(NomeTabella) & " Ripristino  " & UCase$(Codice) & " non effettuato"
                                                MsgBar(Msg, 0)
                                            End If
                                        End If
                                    Catch ex As Exception
                                        MostraErrore(ex, "Ripristina " & NomeTabella, "")
                                    End Try
                                End If
                            Catch ex As Exception
                                MostraErrore(ex, "Ripristina " & NomeTabella, "")
                            End Try

                        Next
                    Else
                        MsgBox("Errore: Ripristino  non effettuato  ", MsgBoxStyle.Critical, "Attenzione")
                    End If
                Else
                    Msg = "Codice Presente in memoria  " & Codice
                    MsgBar(Msg, 0)
                End If
            Next
            ' Contarighe counts Anagrafe rows added, not rows across all tables.
            MsgBox("         Ripristinati N: " & Contarighe.ToString & "  dati             ", MsgBoxStyle.Information, "Salvataggio Dati")
            Tabprec = ""
        Catch ex As Exception
            ' Tabprec holds the last table name reached. Exit Sub here skips the post-processing
            ' and leaves CmdSalva disabled.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore Generale " & Tabprec & "   ")
            Exit Sub
        End Try
        MdiFrmBase.ProgressCalcola.Value += 1

        'Qui inseriamo alcuni aggiornamenti: data calcolostipendio e Nome Classe Stipendio
        Try
            ' Runs over every row of the live Anagrafe, not just the restored ones. Values are
            ' stored as text: a DataPensione of 15 March 2024 gives AnnoPensione "2024" and
            ' MesePensione "3".
            For Each RigaAna As DataRow In VbAvvioPensione.DsArcPensDip.Anagrafe
                ' A row whose values fail to convert is skipped silently, and the loop continues.
                Try

                    If Not RigaAna.IsNull("DataPensione") Then
                        Dim DataPensione As Date = RigaAna.Item("DataPensione")
                        If RigaAna.IsNull("AnnoPensione") Then
                            RigaAna.Item("AnnoPensione") = DataPensione.Year.ToString
                        End If
                        If RigaAna.IsNull("MesePensione") Then
                            RigaAna.Item("MesePensione") = DataPensione.Month.ToString
                        End If
                        ' The month is filled only together with a missing year. A
                        ' DataCalcoloStipendio of 10 June 2023 gives "2023" and "6".
                        If RigaAna.IsNull("AnnoCalcoloStipendio") Then
                            If Not RigaAna.IsNull("DataCalcoloStipendio") Then
                                Dim DataStipendio As Date = RigaAna.Item("DataCalcoloStipendio")
                                RigaAna.Item("AnnoCalcoloStipendio") = DataStipendio.Year.ToString
                                RigaAna.Item("MeseCalcoloStipendio") = DataStipendio.Month.ToString
                            Else
                                ' A pension date in January 2024 gives year "2023", so the year
                                ' and month stay consistent across the year boundary.
                                RigaAna.Item("AnnoCalcoloStipendio") = DataPensione.AddMonths(-1).Year.ToString
                                ' The salary month is taken from one month before DataPensione, so
                                ' a pension in March 2024 gives "2"; the year is taken from that
                                ' same earlier month.
                                RigaAna.Item("MeseCalcoloStipendio") = DataPensione.AddMonths(-1).Month.ToString

                            End If
                        End If
                    End If
                Catch ex As Exception

                End Try
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore Generale ")
        End Try
        MdiFrmBase.ProgressCalcola.Value += 1
        Try
            ' A role-service row starting on 1 January 1996 gets its class from Nomeclasse95; one
            ' starting on 31 December 1995 or earlier gets "ND". A row with a null year or start
            ' date throws on conversion and keeps its null.
            For Each RigaCalcoloStipendio As DataRow In VbAvvioPensione.DsArcPensDip.ServiziRuolo.Select("NomeClasseStipendio is null")
                Try
                    Dim AnnoStipendio As String = RigaCalcoloStipendio.Item("AnnoClasseStipendio")
                    Dim DataInizioServizio As Date = RigaCalcoloStipendio.Item("DataInizio")
                    Dim CodiceMansione As Integer = RigaCalcoloStipendio.Item("CodiceMansione")
                    If DataInizioServizio > #12/31/1995# Then
                        RigaCalcoloStipendio.Item("NOmeClasseStipendio") = Nomeclasse95(DataInizioServizio, AnnoStipendio)
                    Else
                        RigaCalcoloStipendio.Item("NOmeClasseStipendio") = "ND"
                    End If
                Catch ex As Exception

                End Try
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore Generale ")
        End Try

        ' Saving and the console become available only after a restore has reached this point; the
        ' progress bar resets to its minimum.
        CmdConsole.Enabled = True
        CmdSalva.Enabled = True
        MdiFrmBase.ProgressCalcola.Value = 1
        TSNomeTabellaRipristinata.Text = ""
        MsgBar("", 0)
    End Sub

    ''' <summary>
    ''' Returns True for an empty table. The first row that RipristinaRigaTabella rejects stops the
    ''' loop with False, leaving earlier rows already added.
    ''' </summary>
    Private Function RipristinaTabella(ByVal DataTab As System.Data.DataTable, ByVal NomeTabella As String) As Boolean
        Try

            For Each RigaTabella As System.Data.DataRow In DataTab.Rows
                Try
                    If Not RipristinaRigaTabella(RigaTabella, NomeTabella) Then
                        Return False
                    End If
                Catch ex As Exception
                    Console.Write(ex)
                    MostraErrore(ex, "Attenzione: Ripristina Riga ", "")
                End Try

            Next

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore Generale: Ripristina Riga ")
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Copies values by column name into a new row of the same-named table in DsArcPensDip. Archive
    ''' column ClasseStipendio is renamed AnnoClasseStipendio. A column that is missing in the
    ''' target, or has a value that won't fit, is written to the console and skipped, so the row is
    ''' still added.
    ''' </summary>
    Private Function RipristinaRigaTabella(ByVal RigaTab As System.Data.DataRow, ByVal NomeTabella As String) As Boolean
        Try
            Dim CIndice As Integer = RigaTab.Table.Columns.Count - 1
            Try
                Dim DrRiserva As System.Data.DataRow = DsArcPensDip.Tables(NomeTabella).NewRow
                For i As Integer = 0 To CIndice
                    Dim NomeCampo As String = RigaTab.Table.Columns.Item(i).ColumnName.ToString
                    Try
                        If NomeCampo = "ClasseStipendio" Then
                            NomeCampo = "AnnoClasseStipendio"
                        End If
                        DrRiserva.Item(NomeCampo) = RigaTab.Item(i)
                    Catch ex As Exception
                        Console.WriteLine(ex)
                    End Try
                Next
                ' Adding may raise ConstraintException, for example a repeated key. That case
                ' shows the worker code and returns False.
                DsArcPensDip.Tables(NomeTabella).Rows.Add(DrRiserva)

            Catch ex As System.Data.ConstraintException
                MsgBox("Salvataggio di  " & RigaTab.Item("CodiceLavoratore") & "  " & ex.Message, MsgBoxStyle.Critical, "Errore nel salvataggio")
                Return False
            Catch ex As Exception
                Console.WriteLine(ex)
                Return False
            End Try
        Catch ex As Exception
            MsgBox("Ripristina riga " & NomeTabella & "  " & ex.Message, MsgBoxStyle.Critical, "Errore Generale  ")
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' The button is disabled before the question is asked, which prevents a second click during
    ''' the save; answering No leaves it disabled.
    ''' </summary>
    Private Sub CmdSalva_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdSalva.Click
        Me.CmdSalva.Enabled = False
        Dim rispostaSalva As Integer
        rispostaSalva = MsgBox("Salvo i dati ", vbYesNo, "Attenzione")
        If rispostaSalva = vbYes Then
            Try
                VbAvvioPensione.CnPensDip.Open()
                VbAvvioPensione.DaAnagrafe.Update(VbAvvioPensione.DsArcPensDip, "Anagrafe")
                Try
                    VbAvvioPensione.DaDatiPeriodiPensione.Update(VbAvvioPensione.DsArcPensDip, "DatiPeriodiPensione")
                    VbAvvioPensione.DaServiziRuolo.Update(VbAvvioPensione.DsArcPensDip, "ServiziRuolo")
                    VbAvvioPensione.DaServiziPreRuolo.Update(VbAvvioPensione.DsArcPensDip, "ServiziPreRuolo")
                Catch ex As Exception
                    MostraErrore(ex, "Errore in salvataggio Servizi", "")
                    Exit Sub
                End Try
                ' The two compensation tables each have their own Try, so the message names the
                ' failing group, and each failure stops the later tables.
                Try
                    VbAvvioPensione.DaCompensiMensiliTotali.Update(VbAvvioPensione.DsArcPensDip, "CompensiMensiliTotali")
                Catch ex As Exception
                    MostraErrore(ex, "Errore in salvataggio Compensi", "")
                    Exit Sub
                End Try
                Try
                    VbAvvioPensione.DaCompensiMensiliDirigenti.Update(VbAvvioPensione.DsArcPensDip, "CompensiMensiliDirigenti")
                Catch ex As Exception
                    MostraErrore(ex, "Errore in salvataggio Compensi", "")
                    Exit Sub
                End Try
                ' The restore buttons come back only when every table was written; any earlier
                ' Exit Sub leaves them disabled.
                CmdScegli.Enabled = True
                CmdRipristina.Enabled = True
            Catch ex As Exception
                MostraErrore(ex, "Errore in salvataggio Anagrafe", "")
                Exit Sub
            Finally
                VbAvvioPensione.CnPensDip.Close()
            End Try
            ' Skipped by every Exit Sub above, so FlagSalvato becomes True only after a complete
            ' save.
            VbAvvioPensione.DsArcPensDip.AcceptChanges()
            FlagSalvato = True
        End If
    End Sub

    Private Sub CmdConsole_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdConsole.Click
        CmdConsole.Enabled = False
        ' Opens a console window for the process so the Console.Write output from row errors can
        ' be seen; the button works once.
        AllocConsole()
    End Sub

    Private Sub ToolStripFiltroDipende_TextChanged(sender As Object, e As EventArgs) Handles ToolStripFiltroDipende.TextChanged
        Dim Filtro As String = sender.text

        Me.DvAnagrafe.RowFilter = ""
        ' Matches surnames by prefix, and single quotes are doubled for the filter expression:
        ' typing D'A gives "Cognome Like 'D''A%'".
        Me.DvAnagrafe.RowFilter = "Cognome Like '" & Replace(Filtro, "'", "''") & "%'"
    End Sub
End Class
