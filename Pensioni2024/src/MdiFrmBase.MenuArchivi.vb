' Menu and toolbar commands for the main window are handled here. Most handlers read the sender's
' Name and open the matching dialog modally. The career grid is printed one page per PrintPage
' call, and the fields cp and cq carry the page count and the next start row from one call to the
' next. Archive reset clears the in-memory dataset tables and then deletes the database rows.
' Restore loads every sheet of a chosen .xls file into a DataSet for FrmArchiviRipristina, and
' RipristinaTabella and RipristinaRigaTabella copy rows into DsArcPensDip tables by column name.
#Region "Option"
Option Explicit On
Option Strict Off

#End Region

#Region "Imports"
Imports System.IO
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic

#End Region

Partial Public Class MdiFrmBase
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Page counter for StampaTabella. It is raised on each PrintPage call, printed as the page
    ''' number, and set back to 0 after the last page so the next print job starts at page 1.
    ''' </summary>
    Private cp As Integer
    ''' <summary>
    ''' Grid row where the next StampaTabella page starts. It takes the value of RigaFinale after
    ''' each page and goes back to 0 when printing ends.
    ''' </summary>
    Private cq As Integer
    ''' <summary>
    ''' Only used when Calc.exe is started, where it is turned into the argument string "1".
    ''' </summary>
    Private Const SW_SHOWNORMAL As Integer = 1

#Region "Menu Archivi"

    ''' <summary>
    ''' One handler serves many menu items and the CmdTabelle button. It chooses a dialog by the
    ''' sender's Name, so renaming a control without changing its Case string sends it to Case Else.
    ''' MnuTabelle and CmdTabelle open the same form.
    ''' </summary>
    Private Sub MnuArchivi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuTabelle.Click, MnuIndiciPIL.Click, _
                                                                                                mnuTabellePensioneAnticipataEAnzianita.Click, MnuRegione.Click, MnuTabelleStipendi.Click, _
                                                                                                MnuSupervalutazioni.Click, MnuPensioneSuperstitiTabelle.Click, _
                                                                                                MnuPercentualiContributivo.Click, MnuPercentualiRiscattoLaurea.Click, _
                                                                                                MnuIndiciIstat.Click, MnuIrpef.Click, CmdTabelle.Click, MnuCodiciMotivazioni.Click, _
                                                                                                MnuTabellaMansioni.Click

        ' sender is typed Object, so .name is resolved at run time; this only compiles because
        ' Option Strict is Off.
        Select Case sender.name
            Case "MnuRegione"
                ' Every branch uses ShowDialog, so this handler returns only after the user closes
                ' the dialog.
                FrmScegliRegione.ShowDialog()
            Case "MnuTabelle", "CmdTabelle"
                FrmTabelle.ShowDialog()
            Case "MnuIndiciIstat"
                FrmIndiciIstat.ShowDialog()
            Case "MnuPercentualiContributivo"
                FrmPercentualiContributivo.ShowDialog()
            Case "MnuTabelleStipendi"
                FrmArchiviStipendi.ShowDialog()
            Case "MnuSupervalutazioni"
                FrmSupervalutazioni.ShowDialog()
            Case "MnuPensioneSuperstitiTabelle"
                FrmTabelleReversibilità.ShowDialog()
            Case "MnuIndiciPIL"
                FrmArchiviPIL.ShowDialog()
            Case "mnuTabellePensioneAnticipataEAnzianita"
                FrmTabelleDatePensione.ShowDialog()
            Case "MnuPercentualiRiscattoLaurea"
                FrmTabellaRiscattoLaurea.ShowDialog()
            Case "MnuCodiciMotivazioni"
                FrmCodiciMotivazioni.ShowDialog()
            Case "MnuIrpef"
                FrmIrpef.ShowDialog()
            Case "MnuTabellaMansioni"
                FrmTabellaMansioni.ShowDialog()
            ' A name that no Case matches shows an error message instead of failing silently.
            Case Else
                VB.MsgBox("Comando non presente", VB.MsgBoxStyle.Critical, "Attenzione")
        End Select
    End Sub
#End Region

#Region "Menu Interrogativo"

    ''' <summary>
    ''' Nelle form
    ''' </summary>
    ''' <param name="sender">Inidica qul controllo ha 
    ''' chiamato a subroutine</param>
    ''' <param name="e">Indica gli eventi da associare alla subroutine</param>
    Private Sub MnuInterrogativo_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles MnuPeriodi.Click, MnuCalcolatrice.Click, _
                   RegistrazioneToolStripMenuItem.Click, MnuInforma.Click, _
                   mnuAggiornaSettaggio.Click, mnuImpostazioni.Click
        ' Built only in the calculator branch.
        Dim StruProcesso As ProcessStartInfo
        Select Case sender.name
            Case "MnuPeriodi" ' Calcolo periodi per calcolo presunto
                FrmCalcolaPeriodi.ShowDialog()
            Case "MnuCalcolatrice" ' Apertura calcolatrice
                ' Launches the system calculator as a separate process; the form does not wait for
                ' it or keep a handle to it.
                StruProcesso = New ProcessStartInfo("Calc.exe", CStr(SW_SHOWNORMAL))
                Process.Start(StruProcesso)
            Case "MnuInforma" ' Informazioni sul prodotto e sulla sua concessione e licenza
                FrmInforma.ShowDialog()
            Case "mnuImpostazioni"
                FrmImpostazioni.ShowDialog()
            Case "RegistrazioneToolStripMenuItem" ' Registrazione del prodotto
                Call FrmCreaPenslic.ShowDialog()
            Case "mnuAggiornaSettaggio"
                Try
                    ' The settings table is emptied before CambiaSettaggio reloads it. If the
                    ' reload throws, the table stays empty.
                    DsArchivi.Settaggio.Clear()
                    Call CambiaSettaggio()
                Catch ex As Exception
                    ' After this message, End stops the application at once without running the
                    ' usual form closing events, so the program never keeps running on an empty
                    ' settings table.
                    VB.MsgBox("Errore nel cambio di settaggio, è necessario riavviare il" _
                               & " programma", VB.MsgBoxStyle.Critical + VB.MsgBoxStyle.OkOnly, "Attenzione")
                    End
                End Try
            Case Else
                VB.MsgBox("Comando non presente", VB.MsgBoxStyle.Critical, "Attenzione")
        End Select
    End Sub

#End Region

#Region "Menu Stampa"
#Region "StampaTabella"

    ''' <summary>
    ''' PrintDocument calls this once per page. Each call builds a new StampaDataGridView on
    ''' FrmResoconti.GrdCarriera, draws from row cq, and stores RigaFinale as the next page's start.
    ''' Example: with 100 rows, if page 1 ends at row 40, cq becomes 40, 40 &lt; 99, and another
    ''' page is requested.
    ''' </summary>
    Private Sub StampaTabella_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles StampaTabella.PrintPage

        Dim StampaDatiGriglia As New StampaDataGridView(FrmResoconti.GrdCarriera)
        Dim I As Integer = 0
        Dim NumRighe As Integer = FrmResoconti.GrdCarriera.Rows.Count
        Dim FontGriglia As Font = FrmResoconti.GrdCarriera.DefaultCellStyle.Font

        With e
            ' Gives this page the printer settings of the StampaTabella document.
            .PageSettings.PrinterSettings = StampaTabella.PrinterSettings
        End With

        cp += 1
        I = cq 'Prima Riga dove inizia la stampa
        ' The drawer must get its start row before Draw is called, otherwise every page would
        ' begin at row 0.
        StampaDatiGriglia.RigaIniziale = I

        StampaDatiGriglia.Draw(e)

        cq = StampaDatiGriglia.RigaFinale 'Sono arrivato alla prima riga che separa un racord

        ' The page number is drawn at a fixed position (100, 20) in the grid's default font, after
        ' the grid itself.
        e.Graphics.DrawString("Pagina n." & CStr(cp), FontGriglia, Brushes.Black, 100, 20)
        ' Printing stops once the next start row reaches the last row index (NumRighe - 1). Both
        ' fields are then reset so a later print starts clean.
        If cq < NumRighe - 1 Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            cq = 0
            cp = 0
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Apre il dialog box per impostare la pagina da stampare
    ''' </summary>
    Private Sub MnuImpostaPagina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuImpostaPagina.Click
        ' Shows the page setup dialog on DocumentoCampione, then writes paper size and margins
        ' back into its DefaultPageSettings. Orientation is always forced to portrait, whatever
        ' the user picked.
        Dim PgImpostaPaginaStampa As System.Drawing.Printing.PageSettings
        PgImpostaPagina.Document = DocumentoCampione
        PgImpostaPagina.AllowPrinter = True
        PgImpostaPagina.ShowNetwork = True
        PgImpostaPagina.ShowDialog()

        PgImpostaPaginaStampa = DocumentoCampione.DefaultPageSettings

        With PgImpostaPaginaStampa
            .PaperSize = PgImpostaPagina.Document.DefaultPageSettings.PaperSize
            ' Landscape is set to False on every run of this handler.
            .Landscape = False
            .Margins.Top = PgImpostaPagina.Document.DefaultPageSettings.Margins.Top
            .Margins.Bottom = PgImpostaPagina.Document.DefaultPageSettings.Margins.Bottom
            .Margins.Left = PgImpostaPagina.Document.DefaultPageSettings.Margins.Left
            .Margins.Right = PgImpostaPagina.Document.DefaultPageSettings.Margins.Right
        End With

    End Sub

    ''' <summary>
    ''' Prepares DocumentoStampa with the paper and printer choices kept in DocumentoCampione and
    ''' wires its print events. It then opens the preview dialog, and that dialog drives the print
    ''' callbacks.
    ''' </summary>
    Private Sub FoglioCampioneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FoglioCampioneToolStripMenuItem.Click
        Dim Riga As Integer = 0
        Dim Stampante As ClsPrintPreviewDialogSelectPrinter

        Stampante = New ClsPrintPreviewDialogSelectPrinter
        With DocumentoStampa
            .PrinterSettings = DocumentoCampione.PrinterSettings
            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings
            ' AddHandler runs on every click of this menu item.
            AddHandler DocumentoStampa.QueryPageSettings, AddressOf DocumentoStampa_SettaPaginaStampa
            AddHandler DocumentoStampa.EndPrint, AddressOf DocumentoStampa_FineStampa
            AddHandler DocumentoStampa.BeginPrint, AddressOf DocumentoStampa_IniziaStampa
            AddHandler DocumentoStampa.PrintPage, AddressOf DocumentoStampa_StampaPagina
        End With

        Stampante.Document = DocumentoStampa
        Call Stampante.ShowDialog()

    End Sub

    ''' <summary>
    ''' Builds three arrays of print items with the report helpers, then prints the heading and
    ''' pension items whose Nome is not empty. The loops start at index 1, so element 0 of each
    ''' array is never printed.
    ''' </summary>
    Private Sub StampaPensioneBuonuscita_StampaPagina(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim MargineSinistro, BaseArea, MargineSuperiore, MargineInferiore As Integer

        MargineSinistro = FoglioStampa.MargineSinistro
        BaseArea = FoglioStampa.MargineSinistro + FoglioStampa.BaseAreaStampa
        MargineSuperiore = FoglioStampa.MargineSuperiore
        MargineInferiore = FoglioStampa.MargineInferiore

        ' Every page uses the sample document's page settings, so MnuImpostaPagina controls this
        ' report's layout too.
        StampaPensioneBuonuscita.DefaultPageSettings = DocumentoCampione.DefaultPageSettings

        Dim DatiIntestazione(35) As TipoDatiStampa
        Dim DatiPensione(130) As TipoDatiStampa
        Dim DatiNotaBene(7) As TipoDatiStampa
        Dim NumeroRighe As Integer = 0

        Call StampaInizioReport(DatiIntestazione, "Pensione e Buonuscita", "", e)
        Call StampaCorpoPensioneBuonuscita(DatiPensione, NumeroRighe, e)
        Call StampaNotaBene(DatiNotaBene, e)

        Dim j As Integer
        For j = 1 To 35
            Dim StampaRiga As TipoDatiStampa = DatiIntestazione(j)
            ' With VB string comparison, "> """ is True for any non-empty Nome and False for an
            ' empty or Nothing Nome, so unused slots are skipped.
            If StampaRiga.Nome > "" Then Call StampaTestoCor(StampaRiga, e)
        Next

        For j = 1 To 130
            Dim StampaRiga As TipoDatiStampa = DatiPensione(j)
            If StampaRiga.Nome > "" Then Call StampaTestoCor(StampaRiga, e)
        Next

    End Sub
#End Region

#Region "Menu Dati"

    ''' <summary>
    ''' Fa il cambio del tipo dati stipendio se necessario
    ''' Al momento non ci sono altri cambi
    ''' </summary>
    Private Sub BarraStato_PanelClick(ByVal sender As Object, ByVal e As System.Windows.Forms.StatusBarPanelClickEventArgs) Handles BarraStato.PanelClick

        ' Only the panel at index 3 does something: it switches BpTipoDatiStipendio between "I"
        ' and "R". Any text other than "I" becomes "I". Panels 0 and 1 and all others are ignored.
        Select Case BarraStato.Panels.IndexOf(e.StatusBarPanel)
            Case 0
            Case 1
            Case 3
                If BpTipoDatiStipendio.Text = "I" Then
                    BpTipoDatiStipendio.Text = "R"
                Else
                    BpTipoDatiStipendio.Text = "I"
                End If
            Case Else
        End Select
    End Sub

#Region "Menu File"

    ''' <summary>
    ''' Clears all employee archives after a registration check and two confirmations. It empties
    ''' seven dataset tables in memory, then deletes rows from the database in two separate blocks.
    ''' </summary>
    Private Sub MnuAzzeraArchivi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuAzzeraArchivi.Click
        Dim Messa As String
        Dim RispostaMsg As String

        If ProPro.UtenteRegistrato = False Then
            VB.MsgBox("Funzione non attivata, necessario registrarsi", VB.MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If

        ' The user must type S, in either case. Cancelling the InputBox returns an empty string,
        ' which also exits here.
        RispostaMsg = VB.InputBox("Azzero gli archivi?", "Attenzione", "N")
        If RispostaMsg.ToUpper <> "S" Then Exit Sub
        If RispostaMsg.ToUpper = "S" Then
            Messa = "Azzero gli archivi dipendente" & vbCr & _
                      "Si azzerano anche gli archivi connessi" & vbCr & _
                      "Impossibile annullare" & vbCr & _
                      "Procedo?"
            If VB.MsgBox(Messa, VB.MsgBoxStyle.OkCancel, "Attenzione") <> VB.MsgBoxResult.Ok Then Exit Sub
        End If

        Try
            ' The in-memory tables are cleared before the database rows are deleted. If a database
            ' delete then fails, the dataset is already empty while the database still holds data.
            DsArcPensDip.CompensiMensiliDirigenti.Clear()
            DsArcPensDip.CompensiAggiuntivi.Clear()
            DsArcPensDip.CompensiMensiliTotali.Clear()
            DsArcPensDip.ServiziPreruolo.Clear()
            DsArcPensDip.DatiPeriodiPensione.Clear()
            DsArcPensDip.ServiziRuolo.Clear()
            DsArcPensDip.Anagrafe.Clear()
        Catch ex As Exception
            Call VBGenerali.MostraErrore(ex, "Cancello Dataset", "")
        End Try

        '' Azzero gli archvi degli stipendi aggiuntivi
        Try
            ' Opened only if closed; the Finally closes it again, so each block opens and closes
            ' the connection itself.
            If CnPensDip.State = ConnectionState.Closed Then CnPensDip.Open()

            Dim cmd As OleDbCommand
            Dim Sql As String = "DELETE * From ServiziPreruolo"

            cmd = New OleDbCommand(Sql, CnPensDip)
            cmd.CommandType = CommandType.Text
            cmd.ExecuteNonQuery()

            ' The SQL deletes ServiziPreruolo, CompensiMensiliDirigenti, ServiziRuolo and
            ' DatiPeriodiPensione. CompensiAggiuntivi and CompensiMensiliTotali are cleared only
            ' in the dataset.
            Sql = "DELETE * From CompensiMensiliDirigenti"
            cmd = New OleDbCommand(Sql, CnPensDip)
            cmd.CommandType = CommandType.Text
            cmd.ExecuteNonQuery()

            Sql = "DELETE * From ServiziRuolo"
            cmd = New OleDbCommand(Sql, CnPensDip)
            cmd.CommandType = CommandType.Text
            cmd.ExecuteNonQuery()

            Sql = "DELETE * From DatiPeriodiPensione"
            cmd = New OleDbCommand(Sql, CnPensDip)
            cmd.CommandType = CommandType.Text
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            VB.MsgBox(ex.Message, VB.MsgBoxStyle.Critical, "Errore Generale ")
        Finally
            CnPensDip.Close()
        End Try

        ' Anagrafe is deleted in its own Try, after the tables above, so this delete is still
        ' tried even if one of the earlier deletes failed.
        Try
            If CnPensDip.State = ConnectionState.Closed Then CnPensDip.Open()

            Dim cmd As OleDbCommand
            Dim Sql As String = "DELETE * From Anagrafe"

            cmd = New OleDbCommand(Sql, CnPensDip)
            cmd.CommandType = CommandType.Text
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            VB.MsgBox(ex.Message, VB.MsgBoxStyle.Critical, "Errore Generale ")
        Finally
            CnPensDip.Close()
        End Try

    End Sub

#Region "Sub Salva Copia "

    ''' <summary>
    ''' Both export items share this handler. The calls to BackupArchivi differ only in the second
    ''' argument: "XML" for the XML item, empty for the XLS item.
    ''' </summary>
    Private Sub MnuSalvaCopia_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuEsporta_In_XLS.Click, MnuEsporta_In_XML.Click

        If sender.name = "MnuEsporta_In_XML" Then
            Call BackupArchivi("", "XML", "XLS")
        Else
            Call BackupArchivi("", "", "XLS")
        End If

    End Sub
#End Region

#Region "Sub MnuRecuperaArchivio_CLick"

    ''' <summary>
    ''' Lets the user pick an .xls file and opens it through OleDb. It checks that an Anagrafe sheet
    ''' exists, loads every worksheet into a new DataSet named by sheet, and hands that DataSet to
    ''' FrmArchiviRipristina, which shows it.
    ''' </summary>
    Private Sub MnuRipristinaArchivi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuRipristinaArchivi.Click

        Dim NomeArchivioTrovato, NomeArchivioEstratto As String
        Dim FiltroFileOpen As String = "(*.xls)|*.xls"
        Dim FiltroEstensioneFile As String = ""
        Dim DirInizialeFileOpen As String = Application.StartupPath
        Dim DialogRicercaFileRipristino As New OpenFileDialog
        Dim TipoDoc As String
        Dim NomeCompleto As String
        Dim TipoDb As String
        Dim Ripristino As OleDbConnection
        Dim TabelleNelDb As DataView
        Dim NumRecord As Integer

        TipoDoc = "*.xls"
        Try
            With DialogRicercaFileRipristino
                .Title = "Fornire la posizione del file " & TipoDoc
                .Filter = FiltroFileOpen
                .InitialDirectory = DirInizialeFileOpen
                .FileName = TipoDoc
                .Multiselect = False
                .ShowReadOnly = True
                .DefaultExt = FiltroFileOpen
                ' Leaving the dialog any way other than OK, or with an empty name, ends the
                ' restore before any connection is made.
                If .ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
                If .FileName = "" Then Exit Sub


            End With
        Catch ex As Exception
            VB.MsgBox(ex.Message, VB.MsgBoxStyle.Critical, "Ricerca Archivi")
            Exit Sub
        End Try

        NomeArchivioTrovato = DialogRicercaFileRipristino.FileName

        ' Dir returns just the file name without the folder, or an empty string if no normal file
        ' matches.
        NomeArchivioEstratto = VB.Dir(DialogRicercaFileRipristino.FileName, FileAttribute.Normal)

        ' The file type is the last three characters of the name. Example: "Backup.xls" gives
        ' "xls".
        TipoDb = VB.Right(NomeArchivioEstratto, 3)

        NomeCompleto = ""

        Ripristino = New OleDbConnection
        TabelleNelDb = New DataView

        Try
            ' NomeCompleto starts empty and is then used as the connection string, on the full
            ' path of the chosen file (the dialog does not change the current folder).
            Call ImpostaStringaPerConnessione(TipoDb, NomeArchivioTrovato, NomeCompleto, "")

            Ripristino.ConnectionString = NomeCompleto
            Ripristino.Open()

            Dim NomiTabelleNelDb As DataTable = Ripristino.GetSchema("Tables")
            TabelleNelDb.Table = NomiTabelleNelDb
            ' Keeps only schema rows that are real tables or links; other kinds of entries are
            ' dropped.
            TabelleNelDb.RowFilter = "Table_Type = 'Table' or Table_Type = 'LINK' "
            Ripristino.Close()


        Catch ex As Exception
            VB.MsgBox(ex.Message, VB.MsgBoxStyle.Critical, "General Error")
            Ripristino.Close()
            Exit Sub
        End Try

        ' DataView.Find searches the Sort column, so the sort must be set first. Find returns -1
        ' when no row matches.
        TabelleNelDb.Sort = "Table_Name"
        ' Through OleDb, Excel worksheets are listed with a trailing "$", so the Anagrafe sheet
        ' appears as "Anagrafe$".
        NumRecord = TabelleNelDb.Find("Anagrafe" + "$")
        If NumRecord < 0 Then
            VB.MsgBox("Errore, manca la tabella anagrafe", VB.MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If

        Dim DsDatiArcDaRipristinare As New DataSet
        Dim DaDatiArcDaRipristinare As OleDbDataAdapter
        Dim SqlTabella As String
        Dim NomeTabellaNelDb As String

        Try
            Ripristino.Open()
            For Each DRViNelDb As DataRowView In TabelleNelDb

                NomeTabellaNelDb = CStr(DRViNelDb("Table_Name"))
                ' Only names ending in "$" (worksheets) are loaded; other names are skipped.
                If NomeTabellaNelDb.EndsWith("$") = True Then
                    SqlTabella = "Select * From [" & NomeTabellaNelDb & "]"
                    DaDatiArcDaRipristinare = New OleDbDataAdapter(SqlTabella, Ripristino)
                    ' TrimEnd removes every trailing "$", so "ServiziRuolo$" fills a DataSet table
                    ' named "ServiziRuolo".
                    NomeTabellaNelDb = NomeTabellaNelDb.TrimEnd(CType("$", Char))
                    DaDatiArcDaRipristinare.Fill(DsDatiArcDaRipristinare, NomeTabellaNelDb)
                End If
            Next
        Catch ex As Exception
            VB.MsgBox(ex.Message, VB.MsgBoxStyle.Critical, "Errore Generale ")
        Finally
            Ripristino.Close()
        End Try

        ' The Catch above does not exit, so if a sheet fails to load, the sheets already filled
        ' are still passed on.
        FrmArchiviRipristina.DsRipristina = DsDatiArcDaRipristinare
        FrmArchiviRipristina.ShowDialog()


    End Sub

    ''' <summary>
    ''' Copies each row of DataTab into the DsArcPensDip table named NomeTabella. It returns False
    ''' at the first row that RipristinaRigaTabella rejects. An exception thrown for a single row is
    ''' shown and the loop goes on. An empty table returns True.
    ''' </summary>
    Private Function RipristinaTabella(ByVal DataTab As DataTable, ByVal NomeTabella As String) As Boolean

        Try
            For Each DatiDaScrivere As DataRow In DataTab.Rows
                Try
                    If RipristinaRigaTabella(DatiDaScrivere, NomeTabella) = False Then Return False
                Catch ex As Exception
                    Console.Write(ex)
                    Call VBGenerali.MostraErrore(ex, "Attenzione", "")
                End Try
            Next
        Catch ex As Exception
            VB.MsgBox(ex.Message, VB.MsgBoxStyle.Critical, "Errore Generale ")
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Builds a new row in the DsArcPensDip table named NomeTabella, copies values by column name,
    ''' and adds the row. It returns False if the table is missing or Rows.Add throws, for example
    ''' on a key or constraint error.
    ''' </summary>
    Private Function RipristinaRigaTabella(ByVal RigaTab As DataRow, ByVal NomeTabella As String) As Boolean

        Dim N As Integer
        Dim NomeCol As String
        Dim Riga As DataRow

        Try
            ' Index of the last column. With zero columns the loop does not run and an empty row
            ' is added.
            N = RigaTab.Table.Columns.Count - 1

            Try
                Riga = DsArcPensDip.Tables(NomeTabella).NewRow
                For I As Integer = 0 To N
                    NomeCol = RigaTab.Table.Columns(I).ColumnName.ToString
                    Try
                        ' A source column the target lacks, or a value it cannot take, throws
                        ' here. Only that column is skipped, and it keeps the new row's default
                        ' value.
                        Riga(NomeCol) = RigaTab(I)
                    Catch ex As Exception
                        Console.Write(ex)

                    End Try
                Next I

                DsArcPensDip.Tables(NomeTabella).Rows.Add(Riga)

            Catch ex As Exception
                Console.Write(ex)
                Return False
            End Try
        Catch ex As Exception
            VB.MsgBox(ex.Message, VB.MsgBoxStyle.Critical, "Errore Generale ")
            Return False
        End Try
        Return True
    End Function
#End Region

#End Region
#End Region

End Class
