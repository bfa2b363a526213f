Imports System.Reflection
Imports NPOI.HSSF.UserModel
Imports Xunit
Imports Pensioni_2024

''' <summary>
''' Jobs 74-83: export, restore and wipe of the employee archives, the reason codes, the dataset
''' browser, the export of computed data, and the "?" utilities (periods, calculator, reset of
''' the settings, database locations).
''' </summary>
<Collection("Programma")>
Public Class UtilitaTests

    ''' <summary>
    ''' Both codes share the TSTU prefix, which ContaInArchivio and every LIKE 'TSTU%' filter rely
    ''' on to tell the test's rows from rows already in the archives.
    ''' </summary>
    Private Shared ReadOnly Codici() As String = {"TSTU001", "TSTU002"}
    ''' <summary>
    ''' ToOADate of a date with no time part is a whole number of days, so the string has no decimal
    ''' part. The expected export file names are built with this suffix, so a test that runs past
    ''' midnight looks for a different name.
    ''' </summary>
    Private Shared ReadOnly Suffisso As String = Today.ToOADate.ToString

    ''' <summary>
    ''' Answers the modal dialogs the program opens, in the order they appear: a button's text
    ''' ("OK", "Yes", "No", "Cancel", "Open"), "text=>button" to type into the dialog's box first,
    ''' or an Action for a form of the program. Past the answers given, a dialog gets Cancel.
    ''' Visti keeps "title|message" of each dialog.
    ''' </summary>
    Private NotInheritable Class Dialoghi
        Implements IDisposable
        ''' <summary>
        ''' One "title|message" entry per dialog, in the order the timer found them. Tests index it
        ''' by position: Visti(1) is the second dialog that appeared.
        ''' </summary>
        Friend ReadOnly Visti As New List(Of String)
        ''' <summary>
        ''' Consumed front to back, one answer per newly found dialog.
        ''' </summary>
        Private ReadOnly Risposte As Queue(Of Object)
        ''' <summary>
        ''' Dialogs already answered. Without this set, a dialog still open on the next tick, 100 ms
        ''' later, would be recorded twice and would use up the answer meant for the next dialog.
        ''' </summary>
        Private ReadOnly Gestiti As New HashSet(Of Form)
        ''' <summary>
        ''' A Windows Forms timer, since it raises Tick. Ticks run on the UI thread while the
        ''' program's modal loop pumps messages, so dialogs get answered even though the test is
        ''' blocked in the call that opened them.
        ''' </summary>
        Private WithEvents Orologio As New Timer With {.Interval = 100}

        Sub New(ParamArray Risposte() As Object)
            Me.Risposte = New Queue(Of Object)(Risposte)
            ' Started at construction, so the Using block must wrap the call that opens the
            ' dialogs; dialogs opened before it are never answered.
            Orologio.Start()
        End Sub

        Private Sub Orologio_Tick(sender As Object, e As EventArgs) Handles Orologio.Tick
            ' Copied to a list because answering can close or open forms, which changes OpenForms
            ' while it is being enumerated.
            For Each Dialogo As Form In Application.OpenForms.Cast(Of Form).ToList()
                ' Non-modal forms, such as the MDI parent or a form shown with Show, are ignored,
                ' and so is a dialog that has already been handled.
                If Not Dialogo.Modal OrElse Not Dialogo.Visible OrElse Gestiti.Contains(Dialogo) Then Continue For
                Gestiti.Add(Dialogo)
                ' The private field is looked up by name on each dialog's type. Forms without it
                ' are recorded as "title|" with nothing after the bar, as the Stipendi file dialog
                ' is in Job82.
                Dim Testo As FieldInfo = Dialogo.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                Visti.Add(Dialogo.Text & "|" & If(Testo Is Nothing, "", CStr(Testo.GetValue(Dialogo))))
                ' Once the queue is empty, every further dialog is cancelled and still recorded,
                ' which is how a test with no answers detects an unexpected dialog.
                Dim Risposta As Object = If(Risposte.Count > 0, Risposte.Dequeue(), "Cancel")
                ' Posted rather than run inside the tick, so the click happens from the dialog's
                ' own message loop after the tick returns. Dialogo and Risposta are declared per
                ' iteration, so each posted lambda keeps its own pair.
                Dialogo.BeginInvoke(Sub() Rispondi(Dialogo, Risposta))
            Next
        End Sub

        ' A wrong answer (a form of another kind, a missing box) cancels the dialog.
        Private Shared Sub Rispondi(Dialogo As Form, Risposta As Object)
            ' Any failure, such as First finding no box or button, or a cast inside an Action,
            ' falls through to the Catch below.
            Try
                ' An Action does the whole job on the form it receives; no button is clicked after
                ' it.
                If TypeOf Risposta Is Action(Of Form) Then
                    CType(Risposta, Action(Of Form))(Dialogo)
                    Return
                End If
                ' "path=>Open" splits into two parts and "OK" into one, so Parti.Last() is the
                ' button text in both cases.
                Dim Parti() As String = CStr(Risposta).Split({"=>"}, StringSplitOptions.None)
                Dim Controlli As List(Of Control) = Tutti(Dialogo)
                If Parti.Length = 2 Then
                    ' The first text box, or a plain ComboBox whose style allows typing, in
                    ' depth-first order, gets the text. GetType() Is GetType(ComboBox) excludes
                    ' subclasses of ComboBox.
                    Controlli.First(Function(c) TypeOf c Is TextBox OrElse (c.GetType() Is GetType(ComboBox) AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown)).Text = Parti(0)
                End If
                ' Ampersands are stripped so that a mnemonic caption such as "&Open" matches
                ' "Open". Only the first visible match is clicked.
                Controlli.OfType(Of Button).First(Function(b) b.Visible AndAlso b.Text.Replace("&", "") = Parti.Last()).PerformClick()
            Catch ex As Exception
                ' Setting DialogResult on a modal form closes it, so the test never hangs on a
                ' dialog it cannot answer. An Action may already have closed and disposed the
                ' form, hence the check.
                If Not Dialogo.IsDisposed Then Dialogo.DialogResult = DialogResult.Cancel
            End Try
        End Sub

        ''' <summary>
        ''' Pre-order walk: each control comes before its children, and siblings keep their Controls
        ''' order, which decides which box Rispondi fills first.
        ''' </summary>
        Private Shared Function Tutti(Contenitore As Control) As List(Of Control)
            Dim Elenco As New List(Of Control)
            For Each Figlio As Control In Contenitore.Controls
                Elenco.Add(Figlio)
                Elenco.AddRange(Tutti(Figlio))
            Next
            Return Elenco
        End Function

        ''' <summary>
        ''' Only stops the answering. Dialogs still open stay open, and dialogs opened later are
        ''' neither recorded nor answered.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            Orologio.Stop()
            Orologio.Dispose()
        End Sub
    End Class

    ''' <summary>
    ''' A folder of the test's own, where the program's folder dialogs open (they start at
    ''' CartellaArchivi) and where its files are written; Finally puts everything back.
    ''' </summary>
    Private Shared Sub InCartella(Prova As Action(Of String))
        ' A new Guid for each call, in the "N" format with no hyphens, keeps runs and tests from
        ' sharing a folder.
        Dim Cartella As String = IO.Path.Combine(IO.Path.GetTempPath(), "UtilitaTests_" & Guid.NewGuid().ToString("N"))
        ' Saved so that the Finally can put the program's folder back even if Prova throws.
        Dim Archivi As String = VbAvvioPensione.CartellaArchivi
        IO.Directory.CreateDirectory(Cartella)
        Try
            VbAvvioPensione.CartellaArchivi = Cartella
            Prova(Cartella)
        Finally
            VbAvvioPensione.CartellaArchivi = Archivi
            ' Deleted recursively, together with every export the test wrote into it.
            IO.Directory.Delete(Cartella, True)
        End Try
    End Sub

    ''' <summary>
    ''' Two employees, each with one role service, written to ArcPensDip through the program's
    ''' adapters.
    ''' </summary>
    Private Shared Sub CreaDipendenti()
        ' I = 0 gives TSTU001 Rossi Anna, born 1960, pension 1 Sep 2025, role start 1 Sep 1990; I
        ' = 1 gives TSTU002 Bianchi Luca, each year one later. Job74 and Job75 check these exact
        ' values.
        For I As Integer = 0 To 1
            Dim Anagrafe As DataRow = DsArcPensDip.Anagrafe.NewRow()
            Anagrafe("CodiceLavoratore") = Codici(I)
            Anagrafe("Cognome") = {"Rossi", "Bianchi"}(I)
            Anagrafe("Nome") = {"Anna", "Luca"}(I)
            Anagrafe("Sesso") = {"F", "M"}(I)
            Anagrafe("DataNascita") = DateSerial(1960 + I, 5, 10)
            Anagrafe("DataPensione") = DateSerial(2025 + I, 9, 1)
            DsArcPensDip.Anagrafe.Rows.Add(Anagrafe)
            Dim Servizio As DataRow = DsArcPensDip.ServiziRuolo.NewRow()
            Servizio("CodiceLavoratore") = Codici(I)
            Servizio("DataInizio") = DateSerial(1990 + I, 9, 1)
            Servizio("CodiceMansione") = 5
            Servizio("AnnoClasseStipendio") = 0
            Servizio("NomeClasseStipendio") = "0-8"
            DsArcPensDip.ServiziRuolo.Rows.Add(Servizio)
        Next
        ' Anagrafe is written before ServiziRuolo, so the employees exist in ArcPensDip before the
        ' services that refer to their codes; Job78 shows ArcPensDip refusing a code still used by
        ' services.
        VbAvvioPensione.DaAnagrafe.Update(DsArcPensDip, "Anagrafe")
        VbAvvioPensione.DaServiziRuolo.Update(DsArcPensDip, "ServiziRuolo")
    End Sub

    Private Shared Sub CancellaDipendenti()
        ' Each test calls this in its Finally, so reruns and later tests start without TSTU rows.
        For Each Codice As String In Codici
            VBLeggeArchivi.CancellaArchiviAnagrafe(Codice, 1)
        Next
    End Sub

    ''' <summary>
    ''' The answer of ArcPensDip to a query, read with sqlite3.
    ''' </summary>
    Private Shared Function LeggiArchivio(Domanda As String) As String
        ' Reads the database file directly, bypassing the program's DataSets, so the assertions
        ' see what actually reached ArcPensDip. sqlite3 must be on PATH.
        Dim Processo As New Process
        Processo.StartInfo.FileName = "sqlite3"
        ' The program's paths use "\" (Job82 reads Cartella & "\ArcPensDip.Mdb"), so they are
        ' turned into "/" for sqlite3. The query sits inside double quotes, so queries use only
        ' single quotes for literals.
        Processo.StartInfo.Arguments = """" & VbAvvioPensione.DatabaseArcPensDip.Replace("\", "/") & """ """ & Domanda & """"
        Processo.StartInfo.UseShellExecute = False
        Processo.StartInfo.RedirectStandardOutput = True
        Processo.Start()
        ' All output is read before WaitForExit; waiting first could block forever if the output
        ' filled the pipe.
        Dim Risultato As String = Processo.StandardOutput.ReadToEnd()
        Processo.WaitForExit()
        ' Trim drops the trailing newline, so a single value compares directly. Several rows would
        ' still be separated by newlines.
        Return Risultato.Trim()
    End Function

    Private Shared Function ContaInArchivio(Tabella As String) As Integer
        ' COUNT(*) prints one number, which CInt parses. The table name is concatenated in, so it
        ' is only ever one of the fixed names used here.
        Return CInt(LeggiArchivio("SELECT COUNT(*) FROM " & Tabella & " WHERE CodiceLavoratore LIKE 'TSTU%'"))
    End Function

    Private Shared Sub ChiamaMdi(Gestore As String, Mittente As Object)
        ' Runs a private handler of the default MDI form by name, with the given control as
        ' sender, as a click would. MnuInterrogativo_Click and MnuEsportaDatiCalcolati_Click act
        ' differently depending on the sender, so the sender matters. A wrong name makes GetMethod
        ' return Nothing.
        GetType(MdiFrmBase).GetMethod(Gestore, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Pensioni_2024.My.MyProject.Forms.MdiFrmBase, {Mittente, EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Job74_Export_writes_every_employee_table_as_XLS_sheets_and_as_XML()
        ' The archive holds exactly these two TSTU employees from here until the Finally removes
        ' them.
        CreaDipendenti()
        Try
            InCartella(
                Sub(Cartella)
                    ' As "Esporta Archivi" → "File XML" calls it once registration is confirmed.
                    Using Risposte As New Dialoghi("OK", "OK")
                        ' With both XML and XLS passed, both files are written; each is read back
                        ' below.
                        VBLeggeArchivi.BackupArchivi("", "XML", "XLS")
                        Assert.EndsWith("|Salvataggio effettuato", Risposte.Visti(1))
                    End Using
                    Dim Xls As String = IO.Path.Combine(Cartella, "ArcPensDip_" & Suffisso & ".XLS")
                    Dim Libro As HSSFWorkbook
                    ' The workbook is loaded entirely inside the Using, so the file is closed
                    ' before the folder is deleted.
                    Using Flusso As New IO.FileStream(Xls, IO.FileMode.Open, IO.FileAccess.Read)
                        Libro = New HSSFWorkbook(Flusso)
                    End Using
                    ' Exactly six sheets, in this order.
                    Assert.Equal({"Anagrafe", "DatiPeriodiPensione", "ServiziRuolo", "ServiziPreruolo", "CompensiMensiliTotali", "CompensiMensiliDirigenti"},
                                 Enumerable.Range(0, Libro.NumberOfSheets).Select(Function(I) Libro.GetSheetName(I)).ToArray())
                    Dim Anagrafe = Libro.GetSheet("Anagrafe")
                    Assert.Equal("CodiceLavoratore", Anagrafe.GetRow(0).GetCell(0).StringCellValue)
                    ' Rows 1 to LastRowNum skip the header in row 0. Other employees' rows are
                    ' filtered out by prefix, and the codes are sorted because the export order is
                    ' not part of the check.
                    Assert.Equal({"TSTU001", "TSTU002"}, Enumerable.Range(1, Anagrafe.LastRowNum).Select(Function(R) Anagrafe.GetRow(R).GetCell(0).StringCellValue).Where(Function(C) C.StartsWith("TSTU")).OrderBy(Function(C) C).ToArray())
                    Dim Ruolo = Libro.GetSheet("ServiziRuolo")
                    ' The second column of the ServiziRuolo sheet holds DataInizio as a date cell;
                    ' TSTU002 started on 1 Sep 1991.
                    Assert.Equal(New Date(1991, 9, 1), Enumerable.Range(1, Ruolo.LastRowNum).Select(Function(R) Ruolo.GetRow(R)).First(Function(R) R.GetCell(0).StringCellValue = "TSTU002").GetCell(1).DateCellValue)

                    ' Read without a schema, so every column comes back as text, which is why the
                    ' checks throughout compare values as strings.
                    Dim Xml As New DataSet
                    Xml.ReadXml(IO.Path.Combine(Cartella, "ArcPensDip_" & Suffisso & ".XML"))
                    Assert.Equal("Bianchi", Xml.Tables("Anagrafe").Select("CodiceLavoratore = 'TSTU002'")(0)("Cognome"))
                    Assert.Equal(2, Xml.Tables("ServiziRuolo").Select("CodiceLavoratore LIKE 'TSTU%'").Length)

                    ' A second export on the same day finds the file: refusing to delete it keeps it.
                    Dim Scritto As Date = IO.File.GetLastWriteTime(Xls)
                    ' The answers are OK, then No to the question about deleting the existing
                    ' file, then OK to the outcome. An unchanged write time proves the file was
                    ' left alone.
                    Using Risposte As New Dialoghi("OK", "No", "OK")
                        VBLeggeArchivi.BackupArchivi("", "", "XLS")
                        Assert.EndsWith("|File presente, lo cancello?", Risposte.Visti(1))
                        Assert.EndsWith("|Salvataggio NON effettuato", Risposte.Visti(2))
                    End Using
                    Assert.Equal(Scritto, IO.File.GetLastWriteTime(Xls))
                End Sub)
        Finally
            CancellaDipendenti()
        End Try
    End Sub

    <Fact>
    Public Sub Job75_Restore_brings_back_the_employees_of_an_XLS_backup()
        ' Saved and put back in the Finally because the restore may change the current employee.
        Dim Codice As String = VbAvvioPensione.CodiceDipende
        CreaDipendenti()
        Try
            InCartella(
                Sub(Cartella)
                    Using New Dialoghi("OK", "OK")
                        VBLeggeArchivi.BackupArchivi("", "", "XLS")
                    End Using
                    Dim Xls As String = IO.Path.Combine(Cartella, "ArcPensDip_" & Suffisso & ".XLS")
                    ' With the employees gone, any rows found later can only come from the
                    ' restore.
                    CancellaDipendenti()
                    Assert.Equal(0, ContaInArchivio("Anagrafe"))

                    ' "Ripristina Archivi": the file, then "Ripristina" and "Salva" on the form.
                    Dim Righe As Integer = 0
                    ' Runs on the UI thread through BeginInvoke and receives the restore form
                    ' itself. Righe is captured, so the grid size can be checked after the menu
                    ' call returns.
                    Dim Ripristina As Action(Of Form) =
                        Sub(Modulo)
                            Dim Finestra As FrmArchiviRipristina = CType(Modulo, FrmArchiviRipristina)
                            Righe = Finestra.GrdAnagrafe.Rows.Count
                            Finestra.CmdRipristina.PerformClick()
                            Finestra.CmdSalva.PerformClick()
                            Finestra.CmdChiudi.PerformClick()
                        End Sub
                    ' The file dialog gets the path and Open, and the form gets the Action. OK,
                    ' Yes and No answer the dialogs that follow; Visti(2), the first of these,
                    ' holds the restored count. The trailing space keeps "N: 2" from matching "N:
                    ' 20".
                    Using Risposte As New Dialoghi(Xls & "=>Open", Ripristina, "OK", "Yes", "No")
                        ChiamaMdi("MnuRipristinaArchivi_Click", Pensioni_2024.My.MyProject.Forms.MdiFrmBase.MnuRipristinaArchivi)
                        Assert.Contains("Ripristinati N: 2 ", Risposte.Visti(2))
                    End Using
                    Assert.Equal(2, Righe)
                    Assert.Equal(2, ContaInArchivio("Anagrafe"))
                    Assert.Equal(2, ContaInArchivio("ServiziRuolo"))
                    ' The restore fills the pension and salary month left empty: September 2025
                    ' gives salary month 8 of 2025.
                    Dim Rossi As DataRow = DsArcPensDip.Anagrafe.Rows.Find("TSTU001")
                    Assert.Equal("Rossi", Rossi("Cognome"))
                    ' The 1 Sep 2025 pension gives year 2025 and month 9. The salary month is the
                    ' one before, 8 of 2025.
                    Assert.Equal({"2025", "9", "2025", "8"}, {Rossi("AnnoPensione"), Rossi("MesePensione"), Rossi("AnnoCalcoloStipendio"), Rossi("MeseCalcoloStipendio")})
                    Assert.Equal(New Date(1990, 9, 1), DsArcPensDip.ServiziRuolo.Select("CodiceLavoratore = 'TSTU001'")(0)("DataInizio"))

                    ' "Scegli" on an employee already in the archive restores nothing.
                    Dim Scegli As Action(Of Form) =
                        Sub(Modulo)
                            Dim Finestra As FrmArchiviRipristina = CType(Modulo, FrmArchiviRipristina)
                            Finestra.CmdScegli.PerformClick()
                            Finestra.CmdChiudi.PerformClick()
                        End Sub
                    ' Answers: the same backup file, the Action, then OK to the count dialog and
                    ' No to what follows.
                    Using Risposte As New Dialoghi(Xls & "=>Open", Scegli, "OK", "No")
                        ChiamaMdi("MnuRipristinaArchivi_Click", Pensioni_2024.My.MyProject.Forms.MdiFrmBase.MnuRipristinaArchivi)
                        Assert.Contains("Ripristinati N: 0 ", Risposte.Visti(2))
                    End Using
                    ' Still one row, so choosing an employee already present adds no duplicate.
                    Assert.Equal(1, DsArcPensDip.Anagrafe.Select("CodiceLavoratore = 'TSTU001'").Length)
                    Assert.Equal(2, ContaInArchivio("ServiziRuolo"))

                    ' A workbook without its Anagrafe sheet is refused before the form opens.
                    Dim Libro As HSSFWorkbook
                    Using Flusso As New IO.FileStream(Xls, IO.FileMode.Open, IO.FileAccess.Read)
                        Libro = New HSSFWorkbook(Flusso)
                    End Using
                    Libro.RemoveSheetAt(Libro.GetSheetIndex("Anagrafe"))
                    ' The reduced workbook goes to a new file, so the full backup stays available
                    ' for the other checks.
                    Dim Senza As String = IO.Path.Combine(Cartella, "SenzaAnagrafe.xls")
                    Using Flusso As New IO.FileStream(Senza, IO.FileMode.Create)
                        Libro.Write(Flusso)
                    End Using
                    Using Risposte As New Dialoghi(Senza & "=>Open", "OK")
                        ChiamaMdi("MnuRipristinaArchivi_Click", Pensioni_2024.My.MyProject.Forms.MdiFrmBase.MnuRipristinaArchivi)
                        ' Only two dialogs, the file dialog and the warning, so
                        ' FrmArchiviRipristina never opened.
                        Assert.Equal(2, Risposte.Visti.Count)
                        Assert.Equal("Attenzione|Errore, manca la tabella anagrafe", Risposte.Visti(1))
                    End Using
                    ' The file dialog cancelled: nothing more is asked or restored.
                    Using Risposte As New Dialoghi("Cancel")
                        ' The cancelled file dialog is the only dialog that appears.
                        ChiamaMdi("MnuRipristinaArchivi_Click", Pensioni_2024.My.MyProject.Forms.MdiFrmBase.MnuRipristinaArchivi)
                        Assert.Single(Risposte.Visti)
                    End Using
                End Sub)
        Finally
            VbAvvioPensione.CodiceDipende = Codice
            CancellaDipendenti()
        End Try
    End Sub

    <Fact>
    Public Sub Job76_Wipe_stays_behind_the_licence_check()
        ' The menu item itself is passed as sender, as a click on it would.
        Dim Azzera As ToolStripMenuItem = Pensioni_2024.My.MyProject.Forms.MdiFrmBase.MnuAzzeraArchivi
        CreaDipendenti()
        Try
            ' Unregistered, as the program runs: the check answers and nothing goes. The wipe
            ' itself stands inline behind the check, so no test reaches it.
            Using Risposte As New Dialoghi("OK")
                ChiamaMdi("MnuAzzeraArchivi_Click", Azzera)
                ' A single dialog, so nothing the wipe would ask for ever appeared.
                Assert.Equal({"Attenzione|Funzione non attivata, necessario registrarsi"}, Risposte.Visti)
            End Using
            ' Both the database file and the in-memory table keep the two employees.
            Assert.Equal(2, ContaInArchivio("Anagrafe"))
            Assert.Equal(2, DsArcPensDip.Anagrafe.Select("CodiceLavoratore LIKE 'TSTU%'").Length)
        Finally
            CancellaDipendenti()
        End Try
    End Sub

    <Fact>
    Public Sub Job77_Reason_codes_table_lists_the_motivations()
        Dim Motivi As FrmCodiciMotivazioni = Pensioni_2024.My.MyProject.Forms.FrmCodiciMotivazioni
        ' Shown non-modally, so Dialoghi ignores it; the grid is already filled when the
        ' assertions run.
        Motivi.Show()
        Try
            ' The 44 reason codes of ArcPensDip's TabMotivazione.
            Assert.Equal(44, Motivi.GrdCodiciMotivazioni.Rows.Count)
            ' CInt so that the match works whatever numeric type the cell holds.
            Dim Riga As DataGridViewRow = Motivi.GrdCodiciMotivazioni.Rows.Cast(Of DataGridViewRow).First(Function(R) CInt(R.Cells("Codice").Value) = 27)
            Assert.Equal("Cessazione dal servizio", Riga.Cells("NomeMotivazione").Value)
            Assert.Equal("C", Riga.Cells("Percentuale").Value)
        Finally
            ' Closed in the Finally so the next use of the default instance starts from a fresh
            ' form.
            Motivi.CmdChiudi.PerformClick()
        End Try
    End Sub

    <Fact>
    Public Sub Job78_Dataset_browser_exports_a_table_and_saves_an_employee_table()
        Dim Base As MdiFrmBase = Pensioni_2024.My.MyProject.Forms.MdiFrmBase
        CreaDipendenti()
        Try
            ' The sector buttons turn FlagProva on, which lets "Tabelle" in.
            ChiamaMdi("CmdAltroSettore_Click", If(VbAvvioPensione.FlagSettoreLavoro = "Scuola", Base.CmdSettoreScuola, Base.CmdAltroSettore))
            Assert.True(VbAvvioPensione.FlagProva)
            InCartella(
                Sub(Cartella)
                    Dim Tabelle As FrmTabelle = Pensioni_2024.My.MyProject.Forms.FrmTabelle
                    Tabelle.Show()
                    Try
                        ' Esporta writes the table on show, the contributory coefficients, as XML.
                        Using New Dialoghi("OK")
                            Tabelle.CmdEsportaArchivio.PerformClick()
                        End Using
                        Dim Esportata As New DataSet
                        Esportata.ReadXml(IO.Path.Combine(Cartella, "PercentualePensioneContributivo " & Suffisso))
                        Dim Righe As DataTable = Esportata.Tables("PercentualePensioneContributivo")
                        ' The row count equals that of the in-memory table, so the whole table was
                        ' written.
                        Assert.Equal(DsStipendi.Tables("PercentualePensioneContributivo").Rows.Count, Righe.Rows.Count)
                        ' Values are text, and DataInizio is read as a string in XML's date form,
                        ' hence LIKE with a wildcard for the time part.
                        Assert.Equal("4.72", Righe.Select("Eta = '57' AND DataInizio LIKE '1996-01-01*'")(0)("0"))

                        ' A cancelled folder choice writes nothing.
                        Using Risposte As New Dialoghi("Cancel", "OK", "OK")
                            Tabelle.CmdEsportaArchivio.PerformClick()
                            Assert.EndsWith("|Salvataggio NON effettuato", Risposte.Visti(2))
                        End Using
                        ' Still only the file from the first export.
                        Assert.Single(IO.Directory.GetFiles(Cartella))

                        ' Salva with no table picked does nothing.
                        Using Risposte As New Dialoghi()
                            Tabelle.CmdSalva.PerformClick()
                            Assert.Empty(Risposte.Visti)
                        End Using
                        ' A surname changed in the Anagrafe grid goes to ArcPensDip with Salva.
                        Tabelle.LstTabelleDataset.SelectedItem = "Anagrafe"
                        Dim Riga As DataGridViewRow = Tabelle.GrdTabelle.Rows.Cast(Of DataGridViewRow).First(Function(R) "TSTU002".Equals(R.Cells("CodiceLavoratore").Value))
                        Tabelle.GrdTabelle.CurrentCell = Riga.Cells("Cognome")
                        Tabelle.GrdTabelle.BeginEdit(True)
                        Tabelle.GrdTabelle.EditingControl.Text = "Verdi"
                        Tabelle.GrdTabelle.EndEdit()
                        ' EndCurrentEdit pushes the edited cell from the row view into the
                        ' DataRow; otherwise Salva would find no change to send.
                        Tabelle.BindingContext(Tabelle.GrdTabelle.DataSource).EndCurrentEdit()
                        Using Risposte As New Dialoghi()
                            Tabelle.CmdSalva.PerformClick()
                            Assert.Empty(Risposte.Visti)
                        End Using
                        Assert.Equal("Verdi", LeggiArchivio("SELECT Cognome FROM Anagrafe WHERE CodiceLavoratore = 'TSTU002'"))
                        Assert.Equal("Rossi", LeggiArchivio("SELECT Cognome FROM Anagrafe WHERE CodiceLavoratore = 'TSTU001'"))

                        ' A code changed while the employee's services still use it is refused by ArcPensDip;
                        ' the edits stay pending, and Salva sends the new name once the code is put back.
                        For Each Codice As String In {"TSTU009", "TSTU002"}
                            Riga = Tabelle.GrdTabelle.Rows.Cast(Of DataGridViewRow).First(Function(R) {"TSTU002", "TSTU009"}.Contains(CStr(R.Cells("CodiceLavoratore").Value)))
                            For Each Cella As String() In {New String() {"CodiceLavoratore", Codice}, New String() {"Nome", "Marco"}}
                                Tabelle.GrdTabelle.CurrentCell = Riga.Cells(Cella(0))
                                Tabelle.GrdTabelle.BeginEdit(True)
                                Tabelle.GrdTabelle.EditingControl.Text = Cella(1)
                                Tabelle.GrdTabelle.EndEdit()
                            Next
                            Tabelle.BindingContext(Tabelle.GrdTabelle.DataSource).EndCurrentEdit()
                            Using Risposte As New Dialoghi("OK")
                                Tabelle.CmdSalva.PerformClick()
                                ' One dialog is expected for the refused save and none for the
                                ' good one.
                                Assert.Equal(If(Codice = "TSTU009", 1, 0), Risposte.Visti.Count)
                            End Using
                        Next
                        Assert.Equal("Marco", LeggiArchivio("SELECT Nome FROM Anagrafe WHERE CodiceLavoratore = 'TSTU002'"))

                        ' Esporta writes the table shown on its tab: the Anagrafe of DsArcPensDip, then
                        ' one table of DsArchivi, DsPensione and DsStipendi.
                        For Each Scheda As Object() In {New Object() {0, Tabelle.LstTabelleDataset, "Anagrafe"}, New Object() {2, Tabelle.LstDsArchivi, "ImportoMassimoPensionabileContributivo"},
                                                        New Object() {3, Tabelle.LstDsPensione, "Pensione"}, New Object() {4, Tabelle.LstDsStipendi, "TabMansione"}}
                            Tabelle.TabCcontrol1.SelectedIndex = CInt(Scheda(0))
                            CType(Scheda(1), ListBox).SelectedItem = Scheda(2)
                            Using Risposte As New Dialoghi("OK")
                                Tabelle.CmdEsportaArchivio.PerformClick()
                                Assert.Single(Risposte.Visti)
                            End Using
                        Next
                        Dim Scritti As New DataSet
                        ' File names here are the table name, a space and the suffix.
                        Scritti.ReadXml(IO.Path.Combine(Cartella, "Anagrafe " & Suffisso))
                        Assert.Equal("Verdi", Scritti.Tables("Anagrafe").Select("CodiceLavoratore = 'TSTU002'")(0)("Cognome"))
                        Scritti = New DataSet
                        Scritti.ReadXml(IO.Path.Combine(Cartella, "ImportoMassimoPensionabileContributivo " & Suffisso))
                        Assert.Equal("119650", Scritti.Tables(0).Select("Anno = '2024'")(0)("ImportoBase"))
                        Scritti = New DataSet
                        Scritti.ReadXml(IO.Path.Combine(Cartella, "TabMansione " & Suffisso))
                        Assert.Equal(29, Scritti.Tables("TabMansione").Rows.Count)
                        ' Only the existence of the Pensione export is checked.
                        Assert.True(IO.File.Exists(IO.Path.Combine(Cartella, "Pensione " & Suffisso)))
                    Finally
                        Tabelle.CmdChiudi.PerformClick()
                    End Try
                End Sub)
        Finally
            ' Reset so that later tests see the program as it normally runs.
            VbAvvioPensione.FlagProva = False
            ' Rows left out of step with ArcPensDip by a failed save make the clean-up show errors: they are closed.
            Using New Dialoghi()
                CancellaDipendenti()
            End Using
        End Try
    End Sub

    <Fact>
    Public Sub Job79_Computed_data_exports_as_XML()
        Dim Base As MdiFrmBase = Pensioni_2024.My.MyProject.Forms.MdiFrmBase
        ' In memory only; the rows added here never reach a database and are removed in the
        ' Finally.
        Dim Dati As DataTable = DsCalcoli.DatiCalcolati
        For I As Integer = 0 To 1
            Dim Riga As DataRow = Dati.NewRow()
            Riga("CodiceDipende") = Codici(I)
            Riga("DataPensione") = DateSerial(2025 + I, 9, 1)
            ' 38 and 39 years; TSTU002's 39 is checked after the export.
            Riga("AnniPensione") = 38 + I
            Riga("MesiPensione") = 6
            Dati.Rows.Add(Riga)
        Next
        Try
            InCartella(
                Sub(Cartella)
                    ' "Esporta tabelle" is always disabled: what its items run.
                    Using New Dialoghi("OK")
                        ChiamaMdi("MnuEsportaDatiCalcolati_Click", Base.MnuEsportaDatiCalcolati)
                    End Using
                    Dim Esportati As New DataSet
                    ' Here the name uses an underscore before the suffix, unlike the dataset
                    ' browser's space.
                    Esportati.ReadXml(IO.Path.Combine(Cartella, "DatiCalcolati_" & Suffisso))
                    Dim Riga As DataRow = Esportati.Tables("DatiCalcolati").Select("CodiceDipende = 'TSTU002'")(0)
                    Assert.Equal("39", Riga("AnniPensione"))
                    ' The count covers the whole table, including any rows that were there before.
                    Assert.Equal(Dati.Rows.Count, Esportati.Tables("DatiCalcolati").Rows.Count)

                    Using New Dialoghi("OK", "OK")
                        ' Called with MnuEsportaCalcoli as sender, the same handler writes the
                        ' whole DsCalcoli as "Calcoli_", hence the DataSetName check.
                        ChiamaMdi("MnuEsportaDatiCalcolati_Click", Base.MnuEsportaCalcoli)
                        ChiamaMdi("MnuEsportaTabellePensione_Click", Base.MnuEsportaTabellePensione)
                    End Using
                    Dim Calcoli As New DataSet
                    Calcoli.ReadXml(IO.Path.Combine(Cartella, "Calcoli_" & Suffisso))
                    Assert.Equal(DsCalcoli.DataSetName, Calcoli.DataSetName)
                    Assert.Equal(2, Calcoli.Tables("DatiCalcolati").Select("CodiceDipende LIKE 'TSTU%'").Length)
                    Assert.True(IO.File.Exists(IO.Path.Combine(Cartella, "TabellePensione_" & Suffisso)))

                    ' A cancelled folder choice writes nothing.
                    Using Risposte As New Dialoghi("Cancel", "OK", "OK")
                        ChiamaMdi("MnuEsportaDatiCalcolati_Click", Base.MnuEsportaDatiCalcolati)
                        ' Three dialogs, with the third answered by the queue's last OK.
                        Assert.Equal(3, Risposte.Visti.Count)
                    End Using
                    ' Still only the DatiCalcolati_, Calcoli_ and TabellePensione_ files.
                    Assert.Equal(3, IO.Directory.GetFiles(Cartella).Length)
                End Sub)
        Finally
            ' Select returns an array, so rows can be removed from Dati.Rows while looping over
            ' it.
            For Each Riga As DataRow In Dati.Select("CodiceDipende LIKE 'TSTU%'")
                Dati.Rows.Remove(Riga)
            Next
        End Try
    End Sub

    <Fact>
    Public Sub Job80_Period_calculator_counts_years_months_and_days()
        Dim Periodi As FrmCalcolaPeriodi = Pensioni_2024.My.MyProject.Forms.FrmCalcolaPeriodi
        Periodi.Show()
        Try
            ' 10/09/1985 to 25/03/2024, both days counted: 38 years and 6 months to 09/03/2024,
            ' then 16 days.
            Periodi.MDataIniziale.Text = "10/09/1985"
            Periodi.MDataFinale.Text = "25/03/2024"
            Periodi.CmdCalcola.PerformClick()
            Assert.Equal({"38", "6", "16"}, {Periodi.EtiAnni.Text, Periodi.EtiMesi.Text, Periodi.EtiGiorni.Text})

            ' The end before the start is refused on the status bar, with zeros.
            Periodi.MDataFinale.Text = "25/03/1984"
            Periodi.CmdCalcola.PerformClick()
            Assert.Equal({"0", "0", "0"}, {Periodi.EtiAnni.Text, Periodi.EtiMesi.Text, Periodi.EtiGiorni.Text})
            Assert.Equal("ERRORE: le date sembrano errate, attendere...", Pensioni_2024.My.MyProject.Forms.MdiFrmBase.BarraStato.Panels(0).Text)
        Finally
            Periodi.CmdChiudi.PerformClick()
            ' Clears the status bar so that later tests do not see the error message.
            MsgBar("", 0)
        End Try
    End Sub

    ''' <summary>
    ''' The ids of the running xcalc processes, from /proc.
    ''' </summary>
    Private Shared Function Calcolatrici() As String()
        ' Each numeric folder in /proc is a process id, and its comm file holds the command name.
        ' Non-numeric names stop at AndAlso before any read. IOException covers a process that
        ' ends between the listing and the read.
        Return IO.Directory.GetDirectories("/proc").Select(Function(D) IO.Path.GetFileName(D)).Where(
            Function(Id)
                Try
                    Return Id.All(AddressOf Char.IsDigit) AndAlso IO.File.ReadAllText("/proc/" & Id & "/comm").Trim() = "xcalc"
                Catch ex As IO.IOException
                    Return False
                End Try
            End Function).ToArray()
    End Function

    <Fact>
    Public Sub Job81_Calculator_starts_the_stand_in_found_on_PATH()
        ' Walks up from the current directory until it reaches a folder that contains "stubs".
        Dim Stubs As String = Environment.CurrentDirectory
        Do Until IO.Directory.Exists(IO.Path.Combine(Stubs, "stubs"))
            Stubs = IO.Path.GetDirectoryName(Stubs)
        Loop
        Dim Percorso As String = Environment.GetEnvironmentVariable("PATH")
        ' Ids already running are recorded, so only the process this test starts is counted.
        Dim Prima As String() = Calcolatrici()
        ' The stubs folder goes first on this process's PATH, so the program finds the xcalc there
        ' first.
        Environment.SetEnvironmentVariable("PATH", IO.Path.Combine(Stubs, "stubs") & IO.Path.PathSeparator & Percorso)
        Try
            ChiamaMdi("MnuInterrogativo_Click", Pensioni_2024.My.MyProject.Forms.MdiFrmBase.MnuCalcolatrice)
            Dim Nuove As String() = {}
            ' Up to 50 checks, 100 ms apart: about five seconds for the process to appear.
            For Attesa As Integer = 1 To 50
                Nuove = Calcolatrici().Except(Prima).ToArray()
                If Nuove.Length > 0 Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Assert.Single(Nuove)
            ' Killed so that it does not outlive the test.
            Process.GetProcessById(CInt(Nuove(0))).Kill()
        Finally
            Environment.SetEnvironmentVariable("PATH", Percorso)
        End Try
    End Sub

    ''' <summary>
    ''' "DataSet.Table=rows" for every table the program loads.
    ''' </summary>
    Private Shared Function Conteggi() As String()
        ' One "DataSet.Table=rows" string per table. The prefix tells apart tables with the same
        ' name in different datasets, such as the two TabMotivazione tables.
        Return {DsStipendi, DsArcPensDip, DsArchivi, DsIrpef, DsCarriera, DsCalcoli, DsPensione}.SelectMany(
            Function(Ds) Ds.Tables.Cast(Of DataTable).Select(Function(T) Ds.DataSetName & "." & T.TableName & "=" & T.Rows.Count)).ToArray()
    End Function

    <Fact>
    Public Sub Job82_Reset_settings_searches_the_archives_again_and_reloads()
        ' Saved so that the Finally can put back what the reset rewrites.
        Dim Percorsi() As String = {VbAvvioPensione.CartellaArchivi, VbAvvioPensione.DatabaseStipendi, VbAvvioPensione.DatabaseArcPensDip, VbAvvioPensione.DatabaseIrpef}
        Dim Prima() As String = Conteggi()
        ' Built once at the start from the contributory table and not rebuilt by the reset.
        Dim Contributivo As DataTable = DsArchivi.Tables("PercCont2019").Copy()
        ' Filled when FrmEmolumenti opens, not by the loaders.
        Dim Valute As DataTable = DsArcPensDip.Tables("TipoValuta").Copy()
        Dim Settaggio As String = IO.Path.Combine(Application.StartupPath, "Archivi_Settaggio.xml")
        ' The dialog is given this file, so Stipendi is taken from the program's archive folder.
        Dim Stipendi As String = IO.Path.Combine(Programma.CartellaArchivi, "Stipendi.mdb")
        ' The PensSET.dat of an earlier start.
        Assert.True(VbAvvioPensione.ScrivePensSET())
        Try
            ' It goes, so the archives are searched: Stipendi chosen in the dialog, the other two
            ' found in its folder.
            Using Risposte As New Dialoghi(Stipendi & "=>Open")
                ChiamaMdi("MnuInterrogativo_Click", Pensioni_2024.My.MyProject.Forms.MdiFrmBase.mnuAggiornaSettaggio)
                Assert.Equal({"Fornire la posizione del file Stipendi.mdb|"}, Risposte.Visti)
            End Using
            Dim Cartella As String = Programma.CartellaArchivi
            ' Line order is folder, ArcPensDip, Irpef, Stipendi. The first three are joined with
            ' "\" by the program; Stipendi keeps the path as given.
            Assert.Equal({Cartella, Cartella & "\ArcPensDip.Mdb", Cartella & "\Irpef.mdb", Stipendi},
                         IO.File.ReadAllLines(IO.Path.Combine(Application.StartupPath, "PensSET.dat")).Take(4).ToArray())
            ' Reloaded from the archives found.
            Assert.Equal(Prima.Where(Function(T) T.StartsWith(DsStipendi.DataSetName & ".")), Conteggi().Where(Function(T) T.StartsWith(DsStipendi.DataSetName & ".")))
            ' The in-memory TabMansione matches the file's row count.
            Assert.Equal(DsArcPensDip.TabMansione.Rows.Count, CInt(LeggiArchivio("SELECT COUNT(*) FROM TabMansione")))
            Assert.True(DsArchivi.RequisitiPensioneVecchiaia.Rows.Count > 0)
            ' The ceilings of 2022-2024 and the 44 reason codes the reset empties are loaded again.
            Assert.Equal(3, DsArchivi.ImportoMassimoPensionabileQuotaB.Rows.Count)
            Assert.Equal({44, 44}, {DsArchivi.Tables("TabMotivazione").Rows.Count, DsArcPensDip.Tables("TabMotivazione").Rows.Count})
            Dim Scritto As New DataSet
            Scritto.ReadXml(Settaggio)
            ' The written Settaggio file has as many rows as DsArchivi.Settaggio.
            Assert.Equal(DsArchivi.Settaggio.Rows.Count, Scritto.Tables(0).Rows.Count)
        Finally
            ' The saved paths go back first, then PensSET.dat and the Settaggio file are deleted,
            ' before the tables are rebuilt.
            VbAvvioPensione.CartellaArchivi = Percorsi(0)
            VbAvvioPensione.DatabaseStipendi = Percorsi(1)
            VbAvvioPensione.DatabaseArcPensDip = Percorsi(2)
            VbAvvioPensione.DatabaseIrpef = Percorsi(3)
            VbAvvioPensione.CancellaPensSET()
            IO.File.Delete(Settaggio)
            ' What Main loads beside what the reset reloads, for the other tests.
            DsArchivi.Tables("PercCont2019").Merge(Contributivo)
            DsArcPensDip.Tables("TipoValuta").Merge(Valute)
            ' The loaders are run by name through Programma.Chiama.
            Programma.Chiama("AggiornaMotivazioneServiziRuolo")
            CAV_IndiciIstat.TabellaIndiciIstat = DsStipendi.Tables("IndiciIstat")
            CAV_IndiciIstat.RivalutaIstat(-1)
            Programma.Chiama("CaricaDipendeIniziale")
        End Try
        Dim Dopo() As String = Conteggi()
        ' Each side is the set of strings found only before or only after, so both are empty when
        ' nothing changed. If X.T=3 became X.T=5, the message shows "X.T=3" against "X.T=5".
        Assert.Equal(String.Join(" ", Prima.Except(Dopo)), String.Join(" ", Dopo.Except(Prima)))
    End Sub

    <Fact>
    Public Sub Job83_Database_locations_change_with_Cambia_and_go_to_PensSET()
        Dim Impostazioni As FrmImpostazioni = Pensioni_2024.My.MyProject.Forms.FrmImpostazioni
        Dim Percorsi() As String = {VbAvvioPensione.DatabaseStipendi, VbAvvioPensione.DatabaseArcPensDip, VbAvvioPensione.DatabaseIrpef}
        Try
            InCartella(
                Sub(Cartella)
                    Impostazioni.Show()
                    Assert.Equal(VbAvvioPensione.DatabaseStipendi, Impostazioni.EtiArchiviStipendi.Text)
                    ' The grid is bound to the very same table instance, not to a copy.
                    Assert.Same(DsArchivi.Settaggio, Impostazioni.GrdArchivi.DataSource)
                    Dim PensSET As String = IO.Path.Combine(Application.StartupPath, "PensSET.dat")
                    ' Each Cambia takes a copy of its database from another folder.
                    Dim Cambia() As Button = {Impostazioni.CmdCambiaStipendi, Impostazioni.CmdCambiaDipende, Impostazioni.CmdCambiaIrpef}
                    ' Same index as Cambia: each button goes with its file name.
                    Dim Nomi() As String = {"Stipendi.mdb", "ArcPensDip.Mdb", "Irpef.mdb"}
                    For I As Integer = 0 To 2
                        Dim Copia As String = IO.Path.Combine(Cartella, Nomi(I))
                        ' A copy in the test's folder, so the new location differs from the
                        ' current one.
                        IO.File.Copy(IO.Path.Combine(Programma.CartellaArchivi, Nomi(I)), Copia)
                        ' Open, then OK, then Cancel to the third dialog, which reports the save.
                        Using Risposte As New Dialoghi(Copia & "=>Open", "OK", "Cancel")
                            Cambia(I).PerformClick()
                            Assert.EndsWith("|Salvataggio effettuato - E' necessario riavviarre il programma", Risposte.Visti(2))
                        End Using
                    Next
                    ' The label shows the path of the Irpef copy.
                    Assert.Equal(IO.Path.Combine(Cartella, "Irpef.mdb"), Impostazioni.EtiArchiviIrpef.Text)
                    ' PensSET.dat: folder, ArcPensDip, Irpef, Stipendi.
                    Assert.Equal({IO.Path.Combine(Cartella, "ArcPensDip.Mdb"), IO.Path.Combine(Cartella, "Irpef.mdb"), IO.Path.Combine(Cartella, "Stipendi.mdb")},
                                 IO.File.ReadAllLines(PensSET).Skip(1).Take(3).ToArray())

                    ' A file of another name is refused.
                    Using Risposte As New Dialoghi(IO.Path.Combine(Cartella, "Irpef.mdb") & "=>Open", "OK")
                        Impostazioni.CmdCambiaStipendi.PerformClick()
                        Assert.Equal("Attenzione|Posizione archivio  sconosciuta", Risposte.Visti(1))
                    End Using
                    ' The refused choice left DatabaseStipendi at the copy chosen in the loop.
                    Assert.Equal(IO.Path.Combine(Cartella, "Stipendi.mdb"), VbAvvioPensione.DatabaseStipendi)
                End Sub)
        Finally
            ' The form is closed first, then the paths are put back and the PensSET.dat written by
            ' Cambia is deleted.
            Impostazioni.Close()
            VbAvvioPensione.DatabaseStipendi = Percorsi(0)
            VbAvvioPensione.DatabaseArcPensDip = Percorsi(1)
            VbAvvioPensione.DatabaseIrpef = Percorsi(2)
            VbAvvioPensione.CancellaPensSET()
        End Try
    End Sub

End Class
