''' <summary>
''' Lets the user browse the tables of the program's shared DataSets and of CAV_IndiciIstat in
''' grids, save edits to DsArcPensDip tables back to the database, and export tables to XML or a
''' DataSet to an Excel file. On load, each DataSet's table names are copied into their own list
''' box. Each list's selection handler takes the chosen name back to the same DataSet to set its
''' grid's DataSource, so list text and table name must stay identical. Saving goes through
''' CnPensDip with an OleDbDataAdapter. Export picks the grid from the selected tab index and asks
''' for a folder; tab 1 also runs BackupArchivi, which copies tables into an Excel 8.0 workbook
''' through an OLE DB SELECT INTO.
''' </summary>
Public Class FrmTabelle

    Private Sub FrmTabelle_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Lists are filled before binding; GrdTabelle starts on DsStipendi's
        ' PercentualePensioneContributivo table until a DsArcPensDip table is picked.
        CreaDataSet()
        InizializzaBinding()

        ' Must stay before the call below so Calcola_Coef_QuotaB runs with the flag already set.
        CAV_IndiciIstat.InizializzaPerCoefficenteQuotaB = True

        ' Only the year of DatiAnagrafe.DataCessazioneLavoro is passed: a cessation in any month
        ' of year Y gives the range (1993, Y).
        CAV_IndiciIstat.Calcola_Coef_QuotaB(1993, DatiAnagrafe.DataCessazioneLavoro.Year)

    End Sub

    ''' <summary>
    ''' Copies every table name of nine DataSets into the list that shows it, in each DataSet's own
    ''' table order; a DataSet with no tables leaves its list empty. The two fixed lists filled at
    ''' the end must match the Case labels in Lst_EE_LL_SelectedIndexChanged and
    ''' LST_ISTAT_SelectedIndexChanged.
    ''' </summary>
    Private Sub CreaDataSet()
        Dim I As Integer

        'DsArcPensDip
        For I = 0 To DsArcPensDip.Tables.Count - 1
            Me.LstTabelleDataset.Items.Add(DsArcPensDip.Tables(I).TableName)
        Next
        'DsCalcoli
        For I = 0 To DsCalcoli.Tables.Count - 1
            Me.LstDsCalcoli.Items.Add(DsCalcoli.Tables(I).TableName)
        Next
        'DsArchivi
        For I = 0 To DsArchivi.Tables.Count - 1
            Me.LstDsArchivi.Items.Add(DsArchivi.Tables(I).TableName)
        Next
        'DsPensione
        For I = 0 To DsPensione.Tables.Count - 1
            Me.LstDsPensione.Items.Add(DsPensione.Tables(I).TableName)
        Next
        'DsStipendi
        For I = 0 To DsStipendi.Tables.Count - 1
            Me.LstDsStipendi.Items.Add(DsStipendi.Tables(I).TableName)
        Next
        'DsCarriera
        For I = 0 To DsCarriera.Tables.Count - 1
            Me.LstDsCarriera.Items.Add(DsCarriera.Tables(I).TableName)
        Next
        ' DsRiepilogoStipendi
        For I = 0 To DsRiepilogoStipendi.Tables.Count - 1
            Me.LstRiepilogoStipendi.Items.Add(DsRiepilogoStipendi.Tables(I).TableName)
        Next
        'Irpef
        For I = 0 To DsIrpef.Tables.Count - 1
            Me.LstIrpef.Items.Add(DsIrpef.Tables(I).TableName)
        Next
        'DsResoconti
        For I = 0 To DsResoconti.Tables.Count - 1
            Me.LstResoconti.Items.Add(DsResoconti.Tables(I).TableName)
        Next

        Try
            Lst_EE_LL.Items.Add("Categorie")
            Lst_EE_LL.Items.Add("Stipendi")
            Lst_EE_LL.Items.Add("Aumenti")
            Lst_EE_LL.Items.Add("Vacanze")
        Catch ex As Exception
            Dim UltimoErrore As Integer = 0
            Call MostraErrore(ex, UltimoErrore, "Prova")
        End Try

        ' A failing Add is reported through MostraErrore and the remaining items of this block are
        ' skipped, while the form still loads.
        Try
            LST_ISTAT.Items.Add("TabellaIndiciIstat")
            LST_ISTAT.Items.Add("TabellaRaccordi")
            LST_ISTAT.Items.Add("TabellaIndiciINPS")
            LST_ISTAT.Items.Add("TabellaIstatRivalutato")
            LST_ISTAT.Items.Add("TabIndicePIL")
            LST_ISTAT.Items.Add("Tab_Coef_QuotaB")
            LST_ISTAT.Items.Add("Tab_Coef_IndiciIstat")
        Catch ex As Exception
            Dim UltimoErrore As Integer = 0
            Call MostraErrore(ex, UltimoErrore, "Prova")
        End Try

    End Sub

    Private Sub InizializzaBinding()

        Me.GrdTabelle.DataSource = DsStipendi.Tables("PercentualePensioneContributivo")
    End Sub

    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs)
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Bound to Click as well as SelectedIndexChanged, so clicking the item already picked binds
    ''' the grid again. Tables(name) returns Nothing for an unknown name, which empties the grid.
    ''' </summary>
    Private Sub LstTabelleDataset_Click(sender As Object, e As EventArgs) Handles LstTabelleDataset.Click, LstTabelleDataset.SelectedIndexChanged
        Dim TableName As String
        TableName = Me.LstTabelleDataset.SelectedItem.ToString
        Me.GrdTabelle.DataSource = DsArcPensDip.Tables(TableName)
    End Sub


    Private Sub LstDsCalcoli_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LstDsCalcoli.SelectedIndexChanged
        Dim TableName As String
        TableName = Me.LstDsCalcoli.SelectedItem.ToString
        Me.GrdCalcoli.DataSource = DsCalcoli.Tables(TableName)
    End Sub

    Private Sub LstDsArchivi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LstDsArchivi.SelectedIndexChanged
        ' Reads the item through the late-bound sender, which can only be LstDsArchivi since it is
        ' the sole Handles entry.
        Dim TableName As String = sender.SelectedItem.ToString
        Me.GrdArchivi.DataSource = DsArchivi.Tables(TableName)
    End Sub

    Private Sub LstDsPensione_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LstDsPensione.SelectedIndexChanged
        Dim TableName As String
        TableName = sender.SelectedItem.ToString
        GrdPensione.DataSource = DsPensione.Tables(TableName)
    End Sub

    Private Sub LstDsStipendi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LstDsStipendi.SelectedIndexChanged
        Dim TableName As String
        TableName = sender.SelectedItem.ToString
        Me.GrdStipendi.DataSource = DsStipendi.Tables(TableName)
    End Sub

    Private Sub LstDsCarriera_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LstDsCarriera.SelectedIndexChanged
        Dim TableName As String
        TableName = sender.SelectedItem.ToString
        Me.GrdCarriera.DataSource = DsCarriera.Tables(TableName)
    End Sub

    Private Sub LstResoconti_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LstResoconti.SelectedIndexChanged
        Dim TableName As String
        TableName = LstResoconti.SelectedItem.ToString
        Me.GrdResoconti.DataSource = DsResoconti.Tables(TableName)
    End Sub

    Private Sub LstIrpef_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LstIrpef.SelectedIndexChanged
        Dim TableName As String
        TableName = LstIrpef.SelectedItem.ToString
        Me.GrdIrpef.DataSource = DsIrpef.Tables(TableName)
    End Sub

    Private Sub CmdChiudi_Click_1(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Saves the table picked in LstTabelleDataset through CnPensDip, whichever tab is showing;
    ''' with none picked it does nothing.
    ''' </summary>
    Private Sub CmdSalva_Click(sender As Object, e As EventArgs) Handles CmdSalva.Click
        Dim OledbComm As OleDb.OleDbCommand

        If TabCcontrol1.Enabled = True AndAlso LstTabelleDataset.SelectedItem IsNot Nothing Then
            Dim TableName As String
            TableName = LstTabelleDataset.SelectedItem.ToString

            Dim SelectString As String = ""
            Dim Adp = New OleDb.OleDbDataAdapter

            ' The name comes from the list, which holds DsArcPensDip's own table names, so the
            ' database table must have the same name as the DataSet table.
            SelectString = "SELECT * FROM " & TableName & ""
            OledbComm = New OleDb.OleDbCommand(SelectString, CnPensDip)

            Adp.SelectCommand = OledbComm

            ' AddWithKey lets the adapter read key information from this SELECT along with the
            ' columns.
            Adp.MissingSchemaAction = MissingSchemaAction.AddWithKey

            ' Update runs the adapter's insert, update or delete command for each added, changed
            ' or deleted row, so CreaComandi must set them before the Try block.
            Call CreaComandi(Adp)

            Try
                ' Opened only here and closed in Finally whether or not Update fails.
                CnPensDip.Open()
                Adp.Update(DsArcPensDip, TableName)
                ' Only after a successful Update: rows a failed one did not write stay pending for
                ' the next save.
                DsArcPensDip.Tables(TableName).AcceptChanges()
            Catch ex As Exception
                Call MostraErrore(ex, "Errore in salvataggio", "")
            Finally
                CnPensDip.Close()
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Sets Cartella and returns True only when the dialog ends with OK; otherwise Cartella keeps
    ''' the value it came in with and False is returned after the message.
    ''' </summary>
    Private Function TrovaCartellaPerArchivio(ByRef Cartella As String, Archivioest As String) As Boolean
        Dim FB As New FolderBrowserDialog
        ' Descrizione per la cartella da aprire.
        FB.Description = "Scegliere la cartella di memorizzazione, file: " & Archivioest
        FB.SelectedPath = CartellaArchivi

        If FB.ShowDialog() <> DialogResult.OK Then
            MsgBox("Salvataggio NON effettuato")

            Return False
        End If

        Cartella = FB.SelectedPath

        Return True
    End Function

    ''' <summary>
    ''' Writes the table shown on the selected tab to an XML file in the folder picked by the user.
    ''' Tabs with an index above 4 write nothing.
    ''' </summary>
    Private Sub CmdEsportaArchivio_Click(sender As Object, e As EventArgs) Handles CmdEsportaArchivio.Click

        ' Only today's date, so ToOADate gives a whole day count and the file suffix has no
        ' decimal part; a second export of the same table on the same day writes to the same name,
        ' and WriteXml replaces that file.
        Dim Adesso As Date = Today.ToShortDateString
        Dim Cartella As String = CartellaArchivi

        If Not TrovaCartellaPerArchivio(Cartella, "") Then
            MsgBox("Salvataggio NON effettuato")
            Exit Sub
        End If

        Try
            Dim Archivio As String

            If TabCcontrol1.SelectedIndex = 0 Then
                ' A DataTable's ToString gives its table name. The grid shows a DsArcPensDip
                ' table or, until one is picked, DsStipendi's contributory table: the table
                ' shown is the one written.
                Archivio = GrdTabelle.DataSource.ToString

                ' The name has no extension; the True passed to WriteXml also writes rows of child
                ' tables related to this one.
                Dim NuovoFile As String = Cartella & "\" & Archivio & " " & Adesso.ToOADate.ToString

                CType(GrdTabelle.DataSource, DataTable).WriteXml(NuovoFile, True)


            ElseIf TabCcontrol1.SelectedIndex = 1 Then
                Archivio = GrdCalcoli.DataSource.ToString

                Dim NuovoFile As String = Cartella & "\" & Archivio & " " & Adesso.ToOADate.ToString
                ' Tabs 1 to 4 look the grid's table name up again in the DataSet their list came
                ' from, so the table written is the one on screen.
                DsCalcoli.Tables(Archivio).WriteXml(NuovoFile, True)
                ' Runs after the XML write and opens its own folder dialog for an Excel copy of
                ' every DsCalcoli table.
                Call BackupArchivi(DsCalcoli, "XLS")

            ElseIf TabCcontrol1.SelectedIndex = 2 Then
                Archivio = GrdArchivi.DataSource.ToString

                Dim NuovoFile As String = Cartella & "\" & Archivio & " " & Adesso.ToOADate.ToString
                DsArchivi.Tables(Archivio).WriteXml(NuovoFile, True)
            ElseIf TabCcontrol1.SelectedIndex = 3 Then
                Archivio = GrdPensione.DataSource.ToString

                Dim NuovoFile As String = Cartella & "\" & Archivio & " " & Adesso.ToOADate.ToString
                DsPensione.Tables(Archivio).WriteXml(NuovoFile, True)

            ElseIf TabCcontrol1.SelectedIndex = 4 Then
                Archivio = GrdStipendi.DataSource.ToString

                Dim NuovoFile As String = Cartella & "\" & Archivio & " " & Adesso.ToOADate.ToString
                DsStipendi.Tables(Archivio).WriteXml(NuovoFile, True)

            End If
        Catch ex As Exception
            Call MostraErrore(ex, "Salva in XML", "")
        End Try

    End Sub
    ''' <summary>
    ''' Copies each table of Ds into one Excel 8.0 workbook named after the DataSet and today's day
    ''' count, one sheet per table, by running SELECT INTO on a new connection built from
    ''' StringaConPensDip. The rows are read from the database tables that share the names of Ds's
    ''' tables, not from the rows held in memory.
    ''' </summary>
    Private Sub BackupArchivi(Ds As DataSet, Optional TipoFile As String = "XLS")
        Dim CnAppoggio As OleDb.OleDbConnection
        Dim Adesso As Date
        Dim Nome As String

        Nome = Ds.DataSetName

        Adesso = Today.ToShortDateString

        Dim NomeFile As String = Nome & "_" & Adesso.ToOADate.ToString
        If Nome <> "" Then
            NomeFile = Nome & "_" & Adesso.ToOADate.ToString
        End If

        Dim PathOut As String = CartellaArchivi
        Dim SelArchivio As New FolderBrowserDialog

        ' Descrizione per la cartella da aprire.
        SelArchivio.Description = "Scegliere la cartella di memorizzazione, file: " & NomeFile
        SelArchivio.SelectedPath = CartellaArchivi

        Dim Risposta As MsgBoxResult

        If SelArchivio.ShowDialog() <> DialogResult.OK Then
            MsgBox("Salvataggio NON effettuato")
            Exit Sub
        End If

        PathOut = SelArchivio.SelectedPath


        Try
            ' The existence check uses the same .XLS path the sheets will be written into.
            Dim PathComp As String = PathOut & "\" & NomeFile & ".XLS"
            If System.IO.File.Exists(PathComp) Then
                ' Yes deletes the old file; No stops; Cancel keeps the old file and writes under a
                ' name with 0 appended, so Name_N becomes Name_N0.
                Risposta = MsgBox("File presente, lo cancello?", MsgBoxStyle.YesNoCancel, "Attenzione")
                If Risposta = MsgBoxResult.No Then
                    MsgBox("Salvataggio NON effettuato")
                    Exit Sub
                End If
                If Risposta = MsgBoxResult.Cancel Then
                    NomeFile = NomeFile & "0"
                Else
                    System.IO.File.Delete(PathComp)
                End If
            End If
        Catch ex As Exception
            Call MostraErrore(ex, "Trova archivi", "")
            Exit Sub
        End Try

        CnAppoggio = New OleDb.OleDbConnection
        CnAppoggio.ConnectionString = StringaConPensDip

        CnAppoggio.Open()
        Try

            For Each j As Object In Ds.Tables
                Dim Nometabella As String = j.ToString
                ' Builds the OLE DB external-database form [Excel
                ' 8.0;Database=folder\file.XLS].[table], so each SELECT INTO creates a sheet named
                ' like its table inside the same workbook.
                Dim Nomefiletab As String = PathOut & "\" & NomeFile & ".XLS].[" & Nometabella & "] "
                Dim NomeFileStringa As String = "[Excel 8.0;Database=" & Nomefiletab
                Dim stringaSQL As String = "select *  into " & NomeFileStringa & " from " & Nometabella
                Dim Comm As New OleDb.OleDbCommand(stringaSQL, CnAppoggio)

                ' A table that fails is reported and skipped, and the loop goes on with the next
                ' table.
                Try
                    Comm.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "Salva Anagrafe ")
                End Try
            Next
            CnAppoggio.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore Generale ")
        Finally
            ' Closes the connection if an exception left it open.
            If CnAppoggio.State = ConnectionState.Open Then
                CnAppoggio.Close()
            End If
        End Try
        MsgBox("Salvataggio effettuato")

    End Sub

    Private Sub LstRiepilogoStipendi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LstRiepilogoStipendi.SelectedIndexChanged
        Dim TableName As String
        TableName = LstRiepilogoStipendi.SelectedItem.ToString
        ' Binds the DefaultView rather than the table, so the sort set next shows in the grid.
        ' Setting Sort throws for a table lacking an Anno or Mese column; the empty Catch leaves
        ' that table shown unsorted.
        GrdRiepilogoStipendi.DataSource = DsRiepilogoStipendi.Tables(TableName).DefaultView
        Try
            DsRiepilogoStipendi.Tables(TableName).DefaultView.Sort = "Anno ASC, Mese ASC"
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Lst_EE_LL_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Lst_EE_LL.SelectedIndexChanged
        Dim TableName As String
        TableName = Me.Lst_EE_LL.SelectedItem.ToString
        Select Case TableName
            Case "Categorie"

            Case "Stipendi"

            Case "Aumenti"

            Case "Vacanze"

            Case Else

        End Select
    End Sub

    ''' <summary>
    ''' Maps each fixed list text to the CAV_IndiciIstat member of the same name; a text with no
    ''' matching Case leaves the grid as it was.
    ''' </summary>
    Private Sub LST_ISTAT_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LST_ISTAT.SelectedIndexChanged
        Dim TableName As String
        TableName = Me.LST_ISTAT.SelectedItem.ToString
        Select Case TableName

            Case "TabellaIndiciIstat"
                Me.GrdISTAT.DataSource = CAV_IndiciIstat.TabellaIndiciIstat
            Case "TabellaRaccordi"
                Me.GrdISTAT.DataSource = CAV_IndiciIstat.TabellaRaccordi

            Case "Tab_Coef_QuotaB"
                Me.GrdISTAT.DataSource = CAV_IndiciIstat.Tab_Coef_QuotaB

            Case "TabellaIndiciINPS"
                Me.GrdISTAT.DataSource = CAV_IndiciIstat.TabellaIndiciINPS

            Case "TabellaIstatRivalutato"
                Me.GrdISTAT.DataSource = CAV_IndiciIstat.TabellaIstatRivalutato

            Case "TabIndicePIL"
                Me.GrdISTAT.DataSource = CAV_IndiciIstat.TabIndicePIL

            Case "Tab_Coef_IndiciIstat"
                Me.GrdISTAT.DataSource = CAV_IndiciIstat.Tab_Coef_IndiciIstat
            Case Else

        End Select
    End Sub
End Class
