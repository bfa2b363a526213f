Imports System.Reflection
Imports Xunit
Imports Pensioni_2024

''' <summary>
''' Jobs 3 and 5-13: the registration request and the employee file (new, open, delete, export,
''' restore, save, save as, the save-on-exit switch, quit and the working record "NESSUNO"),
''' driven through the main window, its forms and the dialogs they open.
''' </summary>
<Collection("Programma")>
Public Class ArchivioDipendentiTests
    Implements IDisposable

    ''' <summary>
    ''' The six tables that hold an employee's data, keyed by CodiceLavoratore; the tests loop over
    ''' them to check that a code has one row in each (fifteen in DatiPeriodiPensione) or none at
    ''' all.
    ''' </summary>
    Private Shared ReadOnly Tabelle() As String = {"Anagrafe", "ServiziRuolo", "ServiziPreruolo", "DatiPeriodiPensione", "CompensiMensiliTotali", "CompensiMensiliDirigenti"}
    ''' <summary>
    ''' Base and Anagrafe are the program's default form instances, so the tests drive the same
    ''' windows the program shows, not copies.
    ''' </summary>
    Private ReadOnly Base As MdiFrmBase = Pensioni_2024.My.MyProject.Forms.MdiFrmBase
    Private ReadOnly Anagrafe As FrmAnagrafe = Pensioni_2024.My.MyProject.Forms.FrmAnagrafe
    ''' <summary>
    ''' Read when each test's instance is built, so Dispose can put back the save-on-exit flag that
    ''' Job11 changes.
    ''' </summary>
    Private ReadOnly FlagUscita As String = VbAvvioPensione.FlagSalvaAlluscita
    ' Only the innermost Rispondi answers.
    Private Shared Livello As Integer = 0

    ''' <summary>
    ''' The main window is shown and activated before each test, and DoEvents lets it handle its
    ''' pending messages before any control is driven.
    ''' </summary>
    Public Sub New()
        Base.Show()
        Base.Activate()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The clean-up runs inside Rispondi with no answers, so any dialog opened while deleting
        ' the test codes and the working record is cancelled and cannot hang the run.
        Rispondi(Sub()
                     For Each Codice As String In {"TSTH001", "TSTH002", "TSTH003", "ProvaSa", "NESSUNO"}
                         VBLeggeArchivi.CancellaDipende(Codice)
                     Next
                     ' A fresh working record is started once the test codes are gone, so the next
                     ' test does not begin on a deleted employee.
                     VBLeggeArchivi.CreaNuovoDipende()
                 End Sub)
        ' The flag and its menu check are restored together: the check is on exactly when the flag
        ' is "S".
        VbAvvioPensione.FlagSalvaAlluscita = FlagUscita
        Base.mnuSalvaInChiusura.Checked = FlagUscita = "S"
        VbAvvioPensione.CancellaPensSET()
        ' The window is hidden, not closed, so the next test reuses the same default instance.
        Base.Hide()
    End Sub

    <Fact>
    Public Sub Job3_Registration_writes_the_request_file_and_refuses_a_wrong_code()
        ' The licence data are saved first and written back in Finally, because registering
        ' changes them program-wide.
        Dim Utente As String = ProPro.NomeUtente, Societa As String = ProPro.Organizzazione, Localita As String = ProPro.Localita
        ' The request file is expected in the current directory and is deleted in Finally whether
        ' or not the test passes.
        Dim Richiesta As String = IO.Path.Combine(Environment.CurrentDirectory, "PensLic.dat")
        Try
            ' Using disposes the registration form even when an assertion fails.
            Using Registra As New FrmCreaPenslic
                Registra.Show()
                ' The region list: the 21 rows of Regioni, each with its three-letter code.
                Assert.Equal(21, Registra.CmbRegione.Items.Count)
                Digita(Registra.TxtUtente, "Rossi")
                Digita(Registra.TxtSocieta, "Scuola Media Statale")
                ' The combo gets the focus before its value changes, as a user's choice would give
                ' it.
                Registra.CmbRegione.Focus()
                ' The list is chosen by its three-letter code, and the shown text becomes the
                ' region's name.
                Registra.CmbRegione.SelectedValue = "LAZ"
                Assert.Equal("Lazio", Registra.CmbRegione.Text)
                ' A user name under 10 letters is refused and no file is made.
                Assert.Equal({"IL numero di caratteri del nome utente deve essere almeno di 10" & vbCrLf & "File non creato"}, Rispondi(Sub() Registra.CmdCreaFile.PerformClick()))
                Assert.False(IO.File.Exists(Richiesta))
                Digita(Registra.TxtUtente, "Rossi Mario Luigi")
                ' Made again, the file still holds one request.
                Assert.Empty(Rispondi(Sub() Registra.CmdCreaFile.PerformClick()))
                ' Made a second time: the file is rewritten, not appended to, so it keeps eight
                ' lines.
                Assert.Empty(Rispondi(Sub() Registra.CmdCreaFile.PerformClick()))
                Dim Righe() As String = IO.File.ReadAllLines(Richiesta)
                ' Lines three to six hold the user, the region code, the organisation and the
                ' registration flag "N".
                Assert.Equal({"Rossi Mario Luigi", "LAZ", "Scuola Media Statale", "N"}, Righe.Skip(2).Take(4))
                Assert.Equal(8, Righe.Length)
                ' A code that is not the one made for these data registers nothing.
                Registra.TxtCodiceSalvato.Text = "ABCDEFGHIJKLMNO"
                Registra.CmdRegistra.PerformClick()
                Assert.False(ProPro.UtenteRegistrato)
                Assert.Equal("Utente non registrato", Registra.EtiRegistrazione.Text)
                ' After a refused code the sixth line still reads "N".
                Assert.Equal("N", IO.File.ReadAllLines(Richiesta)(5))
            End Using
        Finally
            IO.File.Delete(Richiesta)
            ProPro.NomeUtente = Utente
            ProPro.Organizzazione = Societa
            ProPro.Localita = Localita
            ProPro.CodiceSalvato = ""
        End Try
    End Sub

    <Fact>
    Public Sub Job5_New_empties_the_form_and_drops_the_working_record()
        Inserisci("Neri", "Carla", "F"c, "02/02/1960", "01/09/1998", 9, 2025, "Vec")
        ' The working record is stored first, so "Nuovo" has rows under "NESSUNO" to drop.
        Assert.True(VBLeggeArchivi.SalvaDipende("NESSUNO", "", 0))
        Assert.Equal(1, Righe("Anagrafe", "NESSUNO"))

        Base.mnuNuovo.PerformClick()

        Assert.Equal("NESSUNO", DatiAnagrafe.CodiceDipende)
        Assert.Equal("NESSUNO", Base.BarraStato.Panels(2).Text)
        Assert.Equal("", DatiAnagrafe.Cognome)
        Assert.Equal("", Anagrafe.TxtCognome.Text)
        ' A masked box keeps its separators when empty, so the slashes are removed and the rest
        ' trimmed before comparing with "".
        Assert.Equal("", Anagrafe.MtxtDataNascita.Text.Replace("/", "").Trim)
        For Each Tabella As String In Tabelle
            Assert.Equal(0, Righe(Tabella, "NESSUNO"))
        Next
    End Sub

    <Fact>
    Public Sub Job6_10_An_employee_entered_and_saved_reads_back_the_same()
        ' Without the licence the handler stops at its check.
        Assert.Equal({"Funzione non attivata, necessario registrarsi"}, Salva(Base.mnuSalva))
        ' Behind the check the save runs ControllaSePossibileMemorizza, then SalvaDipende with the
        ' code the user gives ("NESSUNO" marks a record never saved).
        Base.mnuNuovo.PerformClick()
        Digita(Anagrafe.TxtCognome, "Bianchi")
        ' With no answers the message box is cancelled and its text collected; the check returns
        ' False while only the surname is typed.
        Assert.Equal({"Dati incompleti: data di nascita necessaria, impossibile memorizzare"}, Rispondi(Sub() Assert.False(Base.ControllaSePossibileMemorizza())))
        Digita(Anagrafe.MtxtDataNascita, "15/03/1962")
        Assert.Equal({"Dati incompleti: la data immissione giuridica sembra errata, impossibile memorizzare"}, Rispondi(Sub() Assert.False(Base.ControllaSePossibileMemorizza())))
        ' Neither refused check has written anything for the code.
        Assert.Equal(0, Righe("Anagrafe", "TSTH001"))

        Inserisci("Bianchi", "Anna", "F"c, "15/03/1962", "01/09/1995", 9, 2025, "Vec")
        Assert.True(Base.ControllaSePossibileMemorizza())
        ' The code is not yet stored, so ControllaMemorizzazioneCodice answers False; Job10 shows
        ' it True after services are added.
        Assert.False(VBLeggeArchivi.ControllaMemorizzazioneCodice("TSTH001"))
        ' The last argument is 0 for a plain save; Job10 passes 1 for "Salva con nome", with the
        ' source code as second argument.
        Assert.True(VBLeggeArchivi.SalvaDipende("TSTH001", "NESSUNO", 0))
        Assert.Equal("TSTH001", DatiAnagrafe.CodiceDipende)
        Assert.Equal("TSTH001", Base.BarraStato.Panels(2).Text)
        Assert.Equal("Bianchi", Campo("TSTH001", "Cognome"))
        Assert.Equal("Anna", Campo("TSTH001", "Nome"))
        Assert.Equal("F", Campo("TSTH001", "Sesso"))
        Assert.Equal(#3/15/1962#, CDate(Campo("TSTH001", "DataNascita")))
        Assert.Equal(#9/1/1995#, CDate(Campo("TSTH001", "DataImmissioneGiuridica")))
        Assert.Equal("2025", Campo("TSTH001", "AnnoPensione"))
        Assert.Equal("9", Campo("TSTH001", "MesePensione"))
        Assert.Equal("Vec", Campo("TSTH001", "CodicePensione"))
        ' Each saved employee gets fifteen rows in DatiPeriodiPensione, against one in each other
        ' table.
        Assert.Equal(15, Righe("DatiPeriodiPensione", "TSTH001"))

        Inserisci("Verdi", "Luigi", "M"c, "20/11/1964", "10/09/2001", 6, 2026, "Ant")
        Assert.True(VBLeggeArchivi.SalvaDipende("TSTH002", "NESSUNO", 0))

        ' "File" → "Leggi": filter by surname, "Scegli". The unsaved record typed meanwhile is
        ' kept, when the user says so, under the code "ProvaSa".
        Base.mnuNuovo.PerformClick()
        Digita(Anagrafe.TxtCognome, "Neri")
        ' -1 cannot be a row count, so the assertion fails if the chooser's callback never ran.
        Dim Visibili As Integer = -1
        Dim Domande As New List(Of String)
        ' Nested Rispondi: the outer call answers the modal chooser with this callback; inside it
        ' the inner call raises Livello, muting the outer timer, and answers the save question
        ' with Yes.
        Rispondi(Sub() Base.mnuScegli.PerformClick(), Sub(F)
                                                         Dim Scegli As FrmScegliDipende = CType(F, FrmScegliDipende)
                                                         ' Typing "Bian" filters the grid; only TSTH001
                                                         ' matches, so one row stays visible.
                                                         Scegli.ToolStripTextBox1.Text = "Bian"
                                                         Visibili = Scegli.GrdDipende.Rows.Count
                                                         Domande.AddRange(Rispondi(Sub() Scegli.CmdScegli.PerformClick(), Premi(DialogResult.Yes)))
                                                     End Sub)
        Assert.Equal(1, Visibili)
        Assert.Equal({"Dato in memoria non salvato, lo salvo?"}, Domande)
        Assert.Equal("Neri", Campo("ProvaSa", "Cognome"))
        ' Once the working record is stored under its new code, nothing is left under "NESSUNO".
        Assert.Equal(0, Righe("Anagrafe", "NESSUNO"))
        Assert.Equal("TSTH001", DatiAnagrafe.CodiceDipende)
        Assert.Equal("TSTH001", Base.BarraStato.Panels(2).Text)
        Assert.Equal("Bianchi", Anagrafe.TxtCognome.Text)
        Assert.Equal("Anna", Anagrafe.TxtNome.Text)
        Assert.Equal("F", Anagrafe.TxtSesso.Text)
        Assert.Equal("15/03/1962", Anagrafe.MtxtDataNascita.Text)
        Assert.Equal("01/09/1995", Anagrafe.MtxtDataImmissioneGiuridica.Text)
        Assert.Equal("2025", Anagrafe.CmbAnnoPensione.Text)
        ' The month list starts at January with index 0, so month 9 is index 8.
        Assert.Equal(8, Anagrafe.CmbMesePensione.SelectedIndex)
        Assert.Equal("Vec", Anagrafe.CmbTipoPensione.SelectedValue)

        ' A double-click on the row opens it; choosing the code in use again is refused.
        Dim Risposte As New List(Of String)
        Rispondi(Sub() Base.mnuScegli.PerformClick(), Sub(F)
                                                         Dim Scegli As FrmScegliDipende = CType(F, FrmScegliDipende)
                                                         Scegli.ToolStripTextBox1.Text = "Verd"
                                                         ' OnDoubleClick is protected, so it is reached by
                                                         ' reflection and raises the grid's DoubleClick event
                                                         ' as a user's double-click would.
                                                         Dim DoppioClic As MethodInfo = GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic)
                                                         ' The first double-click opens TSTH002 with no
                                                         ' dialog, so it adds nothing; the second picks the
                                                         ' code now in use and its refusal is answered OK.
                                                         Risposte.AddRange(Rispondi(Sub() DoppioClic.Invoke(Scegli.GrdDipende, {EventArgs.Empty})))
                                                         Risposte.AddRange(Rispondi(Sub() DoppioClic.Invoke(Scegli.GrdDipende, {EventArgs.Empty}), Premi(DialogResult.OK)))
                                                         Scegli.CmdChiudi.PerformClick()
                                                     End Sub)
        Assert.Equal({"Il codice scelto è uguale a quello in uso"}, Risposte)
        Assert.Equal("TSTH002", DatiAnagrafe.CodiceDipende)
        Assert.Equal("Verdi", Anagrafe.TxtCognome.Text)
        Assert.Equal("20/11/1964", Anagrafe.MtxtDataNascita.Text)
        ' Month 6 shows as index 5.
        Assert.Equal(5, Anagrafe.CmbMesePensione.SelectedIndex)
    End Sub

    <Fact>
    Public Sub Job10_Save_as_copies_the_services_and_keeps_the_original()
        Inserisci("Bianchi", "Anna", "F"c, "15/03/1962", "01/09/1995", 9, 2025, "Vec")
        Assert.True(VBLeggeArchivi.SalvaDipende("TSTH001", "NESSUNO", 0))
        ' Adds one row to each service table and saves, so every table in Tabelle has rows to
        ' copy.
        AggiungiServizi("TSTH001")
        Assert.True(VBLeggeArchivi.ControllaMemorizzazioneCodice("TSTH001"))

        ' "Salva con nome": the record's own code is the original, type 1.
        Assert.True(VBLeggeArchivi.SalvaDipende("TSTH003", "TSTH001", 1))
        Assert.Equal("TSTH003", DatiAnagrafe.CodiceDipende)
        ' Both codes have the same counts afterwards: the services are copied and the original
        ' keeps its own.
        For Each Tabella As String In Tabelle
            Assert.Equal(If(Tabella = "DatiPeriodiPensione", 15, 1), Righe(Tabella, "TSTH003"))
            Assert.Equal(If(Tabella = "DatiPeriodiPensione", 15, 1), Righe(Tabella, "TSTH001"))
        Next
    End Sub

    <Fact>
    Public Sub Job7_Delete_leaves_no_row_behind()
        Inserisci("Verdi", "Luigi", "M"c, "20/11/1964", "10/09/2001", 6, 2026, "Ant")
        ' An empty second argument saves with no source record.
        Assert.True(VBLeggeArchivi.SalvaDipende("TSTH002", "", 0))
        AggiungiServizi("TSTH002")
        ' Starts True, so the False assertion proves the button's state was read.
        Dim Ripristina As Boolean = True
        Dim Dopo As Integer = -1
        Dim Risposte As New List(Of String)
        Rispondi(Sub() Base.mnuScegli.PerformClick(), Sub(F)
                                                         Dim Scegli As FrmScegliDipende = CType(F, FrmScegliDipende)
                                                         Ripristina = Scegli.CmdRipristina.Enabled
                                                         Scegli.ToolStripTextBox1.Text = "Verd"
                                                         ' The first answer is Cancel: the row is kept, as
                                                         ' Dopo then shows 1; the second answer, OK, deletes
                                                         ' it.
                                                         Risposte.AddRange(Rispondi(Sub() Scegli.CmdElimina.PerformClick(), Premi(DialogResult.Cancel)))
                                                         Dopo = Righe("Anagrafe", "TSTH002")
                                                         Risposte.AddRange(Rispondi(Sub() Scegli.CmdElimina.PerformClick(), Premi(DialogResult.OK)))
                                                         Scegli.CmdChiudi.PerformClick()
                                                     End Sub)
        ' Restoring needs the licence.
        Assert.False(Ripristina)
        Assert.Equal({"Sicuro di voler eliminare il dato", "Sicuro di voler eliminare il dato"}, Risposte)
        Assert.Equal(1, Dopo)
        Assert.Equal("Cancellazione effettuata", Base.BarraStato.Panels(0).Text)
        For Each Tabella As String In Tabelle
            Assert.Equal(0, Righe(Tabella, "TSTH002"))
            ' Checked twice: in the database, and in the in-memory DataSet that later saves write
            ' from.
            Assert.Empty(DsArcPensDip.Tables(Tabella).Select("CodiceLavoratore = 'TSTH002'"))
        Next
        ' The code is free again.
        Assert.True(VBLeggeArchivi.SalvaDipende("TSTH002", "", 0))
        Assert.Equal(15, Righe("DatiPeriodiPensione", "TSTH002"))

        ' The navigator's "Elimina" deletes the current row without asking, and saves at once.
        AggiungiServizi("TSTH002")
        Rispondi(Sub() Base.mnuScegli.PerformClick(), Sub(F)
                                                         Dim Scegli As FrmScegliDipende = CType(F, FrmScegliDipende)
                                                         Scegli.ToolStripTextBox1.Text = "Verd"
                                                         ' The navigator's delete button opens no dialog, so
                                                         ' this callback needs no nested Rispondi.
                                                         Scegli.BindingNavigatorDeleteItem.PerformClick()
                                                         Dopo = Scegli.GrdDipende.Rows.Count
                                                         Scegli.CmdChiudi.PerformClick()
                                                     End Sub)
        Assert.Equal(0, Dopo)
        For Each Tabella As String In Tabelle
            Assert.Equal(0, Righe(Tabella, "TSTH002"))
            Assert.Empty(DsArcPensDip.Tables(Tabella).Select("CodiceLavoratore = 'TSTH002'"))
        Next
        ' Saving the freed code again opens no dialog at all.
        Assert.Empty(Rispondi(Sub() Assert.True(VBLeggeArchivi.SalvaDipende("TSTH002", "", 0))))
    End Sub

    <Fact>
    Public Sub Job8_9_An_employee_exported_to_a_workbook_is_restored_from_it()
        Inserisci("Bianchi", "Anna", "F"c, "15/03/1962", "01/09/1995", 9, 2025, "Vec")
        Assert.True(VBLeggeArchivi.SalvaDipende("TSTH001", "", 0))
        AggiungiServizi("TSTH001")
        ' Today has no time part, so its OLE Automation date is a whole number of days and the
        ' file names carry no fraction.
        Dim Giorno As String = Today.ToOADate.ToString
        ' For Bianchi the expected workbook is named Bianch_ followed by the day, in the archive
        ' folder.
        Dim Libro As String = IO.Path.Combine(Programma.CartellaArchivi, "Bianch_" & Giorno & ".XLS")
        Dim Completo As String = IO.Path.Combine(Programma.CartellaArchivi, "ArcPensDip_" & Giorno)
        Try
            ' FrmScegliDipende "Esporta": one employee, one sheet per table.
            Dim Risposte As New List(Of String)
            Rispondi(Sub() Base.mnuScegli.PerformClick(), Sub(F)
                                                             Dim Scegli As FrmScegliDipende = CType(F, FrmScegliDipende)
                                                             Scegli.ToolStripTextBox1.Text = "Bian"
                                                             ' Three OK answers: Risposte(0) is the export
                                                             ' question and Risposte(2) the confirmation.
                                                             Risposte.AddRange(Rispondi(Sub() Scegli.CmdEsporta.PerformClick(), Premi(DialogResult.OK), Premi(DialogResult.OK), Premi(DialogResult.OK)))
                                                             Scegli.CmdChiudi.PerformClick()
                                                         End Sub)
            Assert.Equal("Esporto i dati di Bianchi Anna?", Risposte(0))
            Assert.Equal("Salvataggio effettuato", Risposte(2))
            Assert.True(IO.File.Exists(Libro))
            ' "Esporta Archivi" → "File XML": every employee, as a workbook and as XML.
            Assert.Equal("Salvataggio effettuato", Rispondi(Sub() VBLeggeArchivi.BackupArchivi("", "XML", "XLS"), Premi(DialogResult.OK), Premi(DialogResult.OK)).Last)
            Dim Xml As New DataSet
            ' The XML is read back into a separate DataSet, so the check does not depend on the
            ' program's own copy.
            Xml.ReadXml(Completo & ".XML")
            For Each Tabella As String In Tabelle
                Assert.Equal(If(Tabella = "DatiPeriodiPensione", 15, 1), Xml.Tables(Tabella).Select("CodiceLavoratore = 'TSTH001'").Length)
            Next

            ' "Ripristina" with the employee still stored restores nothing.
            Dim Ripristina As Action(Of Form) = Sub(F)
                                                    Dim Finestra As FrmArchiviRipristina = CType(F, FrmArchiviRipristina)
                                                    Finestra.ToolStripFiltroDipende.Text = "Bian"
                                                    Finestra.CmdScegli.PerformClick()
                                                    If Finestra.CmdSalva.Enabled Then Finestra.CmdSalva.PerformClick()
                                                    Finestra.CmdChiudi.PerformClick()
                                                End Sub
            Dim Ok As Action(Of Form) = Premi(DialogResult.OK)
            ' Answers in order: the file dialog gets the workbook path, then the restore window,
            ' then two OKs; the third collected text reports zero restored while TSTH001 is still
            ' stored.
            Assert.Equal("Ripristinati N: 0  dati", Rispondi(Sub() VBLeggeArchivi.RipristinaArchivi_IxveTro(False), Scrivi(Libro), Ripristina, Ok, Ok)(2))
            VBLeggeArchivi.CancellaDipende("TSTH001")
            Assert.Equal(0, Righe("Anagrafe", "TSTH001"))
            ' After the delete, the same steps restore one employee, and the last answer, Yes,
            ' confirms saving it.
            Dim Dialoghi As List(Of String) = Rispondi(Sub() VBLeggeArchivi.RipristinaArchivi_IxveTro(False), Scrivi(Libro), Ripristina, Ok, Premi(DialogResult.Yes))
            Assert.Equal({"Ripristinati N: 1  dati", "Salvo i dati"}, Dialoghi.Skip(2))
            Assert.Equal("Bianchi", Campo("TSTH001", "Cognome"))
            Assert.Equal(#3/15/1962#, CDate(Campo("TSTH001", "DataNascita")))
            For Each Tabella As String In Tabelle
                Assert.Equal(If(Tabella = "DatiPeriodiPensione", 15, 1), Righe(Tabella, "TSTH001"))
            Next
        Finally
            ' File.Delete raises no error for a file that does not exist, so the three names are
            ' removed even if the export failed.
            For Each File As String In {Libro, Completo & ".XLS", Completo & ".XML"}
                IO.File.Delete(File)
            Next
        End Try
    End Sub

    <Fact>
    Public Sub Job11_12_13_Save_on_exit_quit_and_discard_the_working_record()
        Dim Impostazioni As String = Application.StartupPath & "\PensSET.dat"
        ' The switch is turned on by hand, both the check and the flag, since turning it on
        ' through the menu needs the licence.
        Base.mnuSalvaInChiusura.Checked = True
        VbAvvioPensione.FlagSalvaAlluscita = "S"
        ' Without the licence the click shows the registration message and the check stays on.
        Assert.Equal({"Funzione non attivata, necessario registrarsi"}, Rispondi(Sub() Base.mnuSalvaInChiusura.PerformClick(), Premi(DialogResult.OK)))
        Assert.True(Base.mnuSalvaInChiusura.Checked)

        ' The working record, as the service forms store an employee not yet saved.
        Inserisci("Neri", "Carla", "F"c, "02/02/1960", "01/09/1998", 9, 2025, "Vec")
        ' Service rows under "NESSUNO" stand for an employee entered but never saved.
        AggiungiServizi("NESSUNO")
        ' "Chiudi", then "Annulla": the program goes on and nothing is dropped.
        Assert.Equal({"Sicuro di voler uscire"}, Rispondi(Sub() Base.CmdChiudi.PerformClick(), Premi(DialogResult.Cancel)))
        Assert.Equal(1, Righe("ServiziRuolo", "NESSUNO"))
        ' "?" → "Cancella Dati Nessuno", "No" first.
        Assert.Equal({"Cancello dati?"}, Rispondi(Sub() Base.MnuCancellaDatiNessuno.PerformClick(), Premi(DialogResult.No)))
        Assert.Equal(1, Righe("Anagrafe", "NESSUNO"))
        ' With Yes every table loses its "NESSUNO" rows, and the DataSet is left with no pending
        ' changes.
        Rispondi(Sub() Base.MnuCancellaDatiNessuno.PerformClick(), Premi(DialogResult.Yes))
        For Each Tabella As String In Tabelle
            Assert.Equal(0, Righe(Tabella, "NESSUNO"))
            Assert.Empty(DsArcPensDip.Tables(Tabella).Select("CodiceLavoratore = 'NESSUNO'"))
        Next
        Assert.False(DsArcPensDip.HasChanges)
    End Sub

    #Region "Dialoghi e immissione"

    ''' <summary>
    ''' Runs Azione while each modal dialog it opens gets the next answer, and gives back what the
    ''' dialogs showed (a message box its message, an input box its prompt, other forms their
    ''' title). A dialog with no answer left is cancelled.
    ''' </summary>
    Private Shared Function Rispondi(Azione As Action, ParamArray Risposte() As Action(Of Form)) As List(Of String)
        Dim Testi As New List(Of String)
        ' Forms open before Azione starts are marked as done, so only dialogs opened during Azione
        ' are answered.
        Dim Fatti As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form))
        ' A Windows Forms timer ticks on the UI thread, and a modal dialog keeps pumping messages,
        ' so the tick runs while Azione is blocked inside ShowDialog.
        Dim Timer As New Timer With {.Interval = 100}
        Livello += 1
        ' Each call keeps its own level; in nested calls only the deepest timer acts, so an outer
        ' call cannot answer a dialog meant for an inner one.
        Dim Mio As Integer = Livello
        AddHandler Timer.Tick, Sub()
                                   If Mio <> Livello Then Return
                                   ' The last visible modal form in OpenForms is the most recently
                                   ' opened dialog.
                                   Dim Dialogo As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(F) F.Modal AndAlso F.Visible)
                                   ' Each dialog is answered at most once, even though the timer
                                   ' goes on ticking until it closes.
                                   If Dialogo Is Nothing OrElse Fatti.Contains(Dialogo) Then Return
                                   Fatti.Add(Dialogo)
                                   ' A dialog holding its message in a private field named
                                   ' msgbox_text gives that text; otherwise its first non-empty
                                   ' label, otherwise its title.
                                   Dim Campo As FieldInfo = Dialogo.GetType.GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                   Dim Etichetta As Label = Dialogo.Controls.OfType(Of Label).FirstOrDefault
                                   Testi.Add(If(Campo IsNot Nothing, CStr(Campo.GetValue(Dialogo)), If(Etichetta IsNot Nothing AndAlso Etichetta.Text <> "", Etichetta.Text, Dialogo.Text)).Trim)
                                   ' The n-th dialog gets the n-th answer; past the last answer it
                                   ' is cancelled, so a third dialog given two answers gets
                                   ' Cancel.
                                   Dim Risposta As Action(Of Form) = If(Testi.Count <= Risposte.Length, Risposte(Testi.Count - 1), Premi(DialogResult.Cancel))
                                   ' BeginInvoke runs the answer after this tick returns, from the
                                   ' dialog's own message loop.
                                   Dialogo.BeginInvoke(Sub() Risposta(Dialogo))
                               End Sub
        Timer.Start()
        Try
            Azione()
        Finally
            ' The timer is disposed and the level lowered in Finally, so a failing Azione does not
            ' leave outer calls muted.
            Timer.Dispose()
            Livello -= 1
        End Try
        Return Testi
    End Function

    Private Shared Function Premi(Risultato As DialogResult) As Action(Of Form)
        ' Setting DialogResult on a form shown modally closes it with that result.
        Return Sub(F) F.DialogResult = Risultato
    End Function

    ''' <summary>
    ''' Types Testo into an input box (or a file dialog's file name) and confirms.
    ''' </summary>
    Private Shared Function Scrivi(Testo As String) As Action(Of Form)
        Return Sub(F)
                   ' The text goes to the first text box, or to an empty combo box such as a file
                   ' dialog's name field.
                   Dim Campi As List(Of Control) = F.Controls.Cast(Of Control).Where(Function(C) TypeOf C Is TextBox OrElse (TypeOf C Is ComboBox AndAlso C.Text = "")).ToList
                   Campi(0).Text = Testo
                   ' A form with an "Open" button is confirmed by pressing it; any other form
                   ' closes with OK.
                   Dim Apri As Button = F.Controls.OfType(Of Button).FirstOrDefault(Function(B) B.Text = "Open")
                   If Apri IsNot Nothing Then Apri.PerformClick() Else F.DialogResult = DialogResult.OK
               End Sub
    End Function

    ''' <summary>
    ''' "File" → "Nuovo", then the data typed into FrmAnagrafe as a user does.
    ''' </summary>
    Private Sub Inserisci(Cognome As String, Nome As String, Sesso As Char, Nascita As String, Immissione As String, MesePensione As Integer, AnnoPensione As Integer, TipoPensione As String)
        ' Wrapped in Rispondi with no answers, so any dialog opened while typing is cancelled and
        ' fails the test.
        Assert.Empty(Rispondi(Sub()
                                  Base.mnuNuovo.PerformClick()
                                  Digita(Anagrafe.TxtCognome, Cognome)
                                  Digita(Anagrafe.TxtNome, Nome)
                                  Tasti(Anagrafe.TxtSesso, Sesso)
                                  Digita(Anagrafe.MtxtDataNascita, Nascita)
                                  Digita(Anagrafe.MtxtDataImmissioneGiuridica, Immissione)
                                  ' The pension year is typed into its combo as text, not chosen
                                  ' by index.
                                  Digita(Anagrafe.CmbAnnoPensione, AnnoPensione.ToString)
                                  Anagrafe.CmbMesePensione.Focus()
                                  ' The month is given from 1 to 12; the list index is one less.
                                  Anagrafe.CmbMesePensione.SelectedIndex = MesePensione - 1
                                  Anagrafe.CmbTipoPensione.Focus()
                                  ' The pension type is chosen by its code, such as "Vec" or
                                  ' "Ant".
                                  Anagrafe.CmbTipoPensione.SelectedValue = TipoPensione
                              End Sub))
    End Sub

    ''' <summary>
    ''' "File" → "Salva" or "Salva con nome" as the handler runs it, answering its dialogs.
    ''' </summary>
    Private Function Salva(Voce As ToolStripMenuItem, ParamArray Risposte() As Action(Of Form)) As List(Of String)
        ' The private menu handler is invoked by reflection with the menu item as sender, so one
        ' helper runs both "Salva" and "Salva con nome".
        Dim Gestore As MethodInfo = GetType(MdiFrmBase).GetMethod("mnuSalva_Click", BindingFlags.Instance Or BindingFlags.NonPublic)
        Return Rispondi(Sub() Gestore.Invoke(Base, {Voce, EventArgs.Empty}), Risposte)
    End Function

    ''' <summary>
    ''' Reads from ArcPensDip through the program's connection: the number of rows of Codice in a
    ''' table, or a column of its Anagrafe row.
    ''' </summary>
    Private Shared Function Leggi(Sql As String, Codice As String) As Object
        Dim Cn As IDbConnection = VbAvvioPensione.CnPensDip
        ' The program's connection is opened and closed on each read, so its state is the same
        ' before and after.
        Cn.Open()
        Try
            Dim Comando As IDbCommand = Cn.CreateCommand()
            ' Only the employee code is bound as a parameter; table and column names are joined
            ' into the text.
            Comando.CommandText = Sql & " WHERE CodiceLavoratore = ?"
            Dim Parametro As IDbDataParameter = Comando.CreateParameter()
            Parametro.Value = Codice
            Comando.Parameters.Add(Parametro)
            Return Comando.ExecuteScalar()
        Finally
            Cn.Close()
        End Try
    End Function

    Private Shared Function Righe(Tabella As String, Codice As String) As Integer
        ' COUNT(*) comes back as a number; CInt makes it an Integer for the assertions.
        Return CInt(Leggi("SELECT COUNT(*) FROM " & Tabella, Codice))
    End Function

    Private Shared Function Campo(Codice As String, Colonna As String) As Object
        Return Leggi("SELECT " & Colonna & " FROM Anagrafe", Codice)
    End Function

    ''' <summary>
    ''' A service row of each kind for Codice, saved as the service forms save them.
    ''' </summary>
    Private Shared Sub AggiungiServizi(Codice As String)
        ' Each table maps to alternating column names and values; every row also gets
        ' CodiceLavoratore.
        Dim Valori As New Dictionary(Of String, Object()) From {
            {"ServiziRuolo", {"DataInizio", #9/1/1995#, "CodiceMansione", 8}},
            {"ServiziPreruolo", {"DataInizio", #9/10/1983#, "DataFine", #6/30/1984#}},
            {"CompensiMensiliTotali", {"Anno", 2024, "NumeroMese", 1, "Stipendio", 2000D}},
            {"CompensiMensiliDirigenti", {"Anno", 2024, "NumeroMese", 1, "StipendioBase", 3000D}}}
        For Each Voce In Valori
            Dim Riga As DataRow = DsArcPensDip.Tables(Voce.Key).NewRow
            Riga("CodiceLavoratore") = Codice
            ' Step 2 walks the pairs: ServiziRuolo gets DataInizio 01/09/1995 and CodiceMansione
            ' 8.
            For i As Integer = 0 To Voce.Value.Length - 1 Step 2
                Riga(CStr(Voce.Value(i))) = Voce.Value(i + 1)
            Next
            ' The rows go into the in-memory DataSet first; the save below writes them to the
            ' database.
            DsArcPensDip.Tables(Voce.Key).Rows.Add(Riga)
        Next
        ' One save stores all four rows, giving each of these tables one row for Codice.
        Assert.True(VBLeggeArchivi.SalvaDipende(Codice, "", 0))
    End Sub

#End Region

End Class
